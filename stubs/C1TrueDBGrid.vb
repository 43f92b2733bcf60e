'''<summary>
''' Stand-in for the vendor's C1TrueDBGrid control, which no registry here serves: Windows Forms'
''' DataGridView with only the members that EditBox and its designer use.
'''</summary>
Namespace Global.C1.Win.C1TrueDBGrid

    Public Class C1TrueDBGrid
        Inherits DataGridView

        Public Sub New()
            AllowAddNew = False
            AllowDelete = False
        End Sub

        Public Property AllowAddNew As Boolean
            Get
                Return AllowUserToAddRows
            End Get
            Set(value As Boolean)
                AllowUserToAddRows = value
            End Set
        End Property

        ''' <summary>
        ''' Mono's DataGridView loses track of its own new row on a bound list: it adds items that
        ''' nobody typed and fails when a typed one is committed. So a click on the new row adds the
        ''' item to the bound list here, and no other move goes into the new row.
        ''' </summary>
        Protected Overrides Function SetCurrentCellAddressCore(columnIndex As Integer, rowIndex As Integer, setAnchorCellAddress As Boolean, validateCurrentCell As Boolean, throughMouseClick As Boolean) As Boolean
            If rowIndex < 0 OrElse rowIndex <> NewRowIndex Then Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
            If throughMouseClick Then
                EndEdit()
                BoundRows.EndCurrentEdit()
                BoundRows.AddNew()
            End If
            Return False
        End Function

        Private ReadOnly Property BoundRows As CurrencyManager
            Get
                Return CType(BindingContext(DataSource, DataMember), CurrencyManager)
            End Get
        End Property

        Public Property AllowDelete As Boolean
            Get
                Return AllowUserToDeleteRows
            End Get
            Set(value As Boolean)
                AllowUserToDeleteRows = value
            End Set
        End Property

        Public Property GroupByCaption As String
        Public Property PropBag As String
        Public ReadOnly Property Images As New List(Of Image)
        Public ReadOnly Property PreviewInfo As New GridPreviewInfo
        Public ReadOnly Property PrintInfo As New GridPrintInfo

        ''' <summary>
        ''' Deletes the current row of the bound list.
        ''' </summary>
        Public Sub Delete()
            If BoundRows.Count > 0 Then BoundRows.RemoveAt(BoundRows.Position)
        End Sub
    End Class

    Public Class GridPreviewInfo
        Public Property Location As Point
        Public Property Size As Size
        Public Property ZoomFactor As Double
    End Class

    Public Class GridPrintInfo
        Public Property PageSettings As Printing.PageSettings
    End Class
End Namespace
