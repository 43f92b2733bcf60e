<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditBox))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.BasicInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SA5DataSet = New SpeechRecignition5.SA5DataSet()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid2 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Contact1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid3 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Contact2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid4 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ContactString1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid5 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ContactString2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid6 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Content1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid7 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.Content2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid8 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ReduceQuestBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid9 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.ReduceStringBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.C1TrueDBGrid10 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid()
        Me.SpecialCaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BasicInfoTableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.BasicInfoTableAdapter()
        Me.Contact1TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.Contact1TableAdapter()
        Me.Contact2TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.Contact2TableAdapter()
        Me.ContactString1TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.ContactString1TableAdapter()
        Me.ContactString2TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.ContactString2TableAdapter()
        Me.Content1TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.Content1TableAdapter()
        Me.Content2TableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.Content2TableAdapter()
        Me.ReduceQuestTableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.ReduceQuestTableAdapter()
        Me.ReduceStringTableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.ReduceStringTableAdapter()
        Me.SpecialCaseTableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.SpecialCaseTableAdapter()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasicInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SA5DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Contact2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactString1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ContactString2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Content1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Content2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReduceQuestBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.C1TrueDBGrid9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReduceStringBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpecialCaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Location = New System.Drawing.Point(15, 25)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1262, 435)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.C1TrueDBGrid1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Basic Info"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(560, 350)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 40)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Update"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid1
        '
        Me.C1TrueDBGrid1.DataSource = Me.BasicInfoBindingSource
        Me.C1TrueDBGrid1.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid1.Images.Add(CType(resources.GetObject("C1TrueDBGrid1.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid1.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid1.Name = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid1.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid1.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid1.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid1.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid1.TabIndex = 0
        Me.C1TrueDBGrid1.Text = "C1TrueDBGrid1"
        Me.C1TrueDBGrid1.PropBag = resources.GetString("C1TrueDBGrid1.PropBag")
        '
        'BasicInfoBindingSource
        '
        Me.BasicInfoBindingSource.DataMember = "BasicInfo"
        Me.BasicInfoBindingSource.DataSource = Me.SA5DataSet
        '
        'SA5DataSet
        '
        Me.SA5DataSet.DataSetName = "SA5DataSet"
        Me.SA5DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Button3)
        Me.TabPage2.Controls.Add(Me.Button2)
        Me.TabPage2.Controls.Add(Me.C1TrueDBGrid2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Contact1"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(460, 350)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(130, 40)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "Delete Row"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(660, 350)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(130, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Update"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid2
        '
        Me.C1TrueDBGrid2.AllowAddNew = True
        Me.C1TrueDBGrid2.AllowDelete = True
        Me.C1TrueDBGrid2.DataSource = Me.Contact1BindingSource
        Me.C1TrueDBGrid2.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid2.Images.Add(CType(resources.GetObject("C1TrueDBGrid2.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid2.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid2.Name = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid2.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid2.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid2.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid2.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid2.TabIndex = 0
        Me.C1TrueDBGrid2.Text = "C1TrueDBGrid2"
        Me.C1TrueDBGrid2.PropBag = resources.GetString("C1TrueDBGrid2.PropBag")
        '
        'Contact1BindingSource
        '
        Me.Contact1BindingSource.DataMember = "Contact1"
        Me.Contact1BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Button5)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.C1TrueDBGrid3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Contact2"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(660, 350)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(130, 40)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = "Update"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(460, 350)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(130, 40)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Delete Row"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid3
        '
        Me.C1TrueDBGrid3.AllowAddNew = True
        Me.C1TrueDBGrid3.AllowDelete = True
        Me.C1TrueDBGrid3.DataSource = Me.Contact2BindingSource
        Me.C1TrueDBGrid3.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid3.Images.Add(CType(resources.GetObject("C1TrueDBGrid3.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid3.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid3.Name = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid3.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid3.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid3.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid3.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid3.TabIndex = 0
        Me.C1TrueDBGrid3.Text = "C1TrueDBGrid3"
        Me.C1TrueDBGrid3.PropBag = resources.GetString("C1TrueDBGrid3.PropBag")
        '
        'Contact2BindingSource
        '
        Me.Contact2BindingSource.DataMember = "Contact2"
        Me.Contact2BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.C1TrueDBGrid4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "ContactString1"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(660, 350)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(130, 40)
        Me.Button7.TabIndex = 2
        Me.Button7.Text = "Update"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(460, 350)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(130, 40)
        Me.Button6.TabIndex = 1
        Me.Button6.Text = "Delete Row"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid4
        '
        Me.C1TrueDBGrid4.AllowAddNew = True
        Me.C1TrueDBGrid4.AllowDelete = True
        Me.C1TrueDBGrid4.DataSource = Me.ContactString1BindingSource
        Me.C1TrueDBGrid4.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid4.Images.Add(CType(resources.GetObject("C1TrueDBGrid4.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid4.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid4.Name = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid4.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid4.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid4.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid4.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid4.TabIndex = 0
        Me.C1TrueDBGrid4.Text = "C1TrueDBGrid4"
        Me.C1TrueDBGrid4.PropBag = resources.GetString("C1TrueDBGrid4.PropBag")
        '
        'ContactString1BindingSource
        '
        Me.ContactString1BindingSource.DataMember = "ContactString1"
        Me.ContactString1BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.C1TrueDBGrid5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "ContactString2"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(660, 350)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(130, 40)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Update"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(460, 350)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(130, 40)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "Delete Row"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid5
        '
        Me.C1TrueDBGrid5.AllowAddNew = True
        Me.C1TrueDBGrid5.AllowDelete = True
        Me.C1TrueDBGrid5.DataSource = Me.ContactString2BindingSource
        Me.C1TrueDBGrid5.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid5.Images.Add(CType(resources.GetObject("C1TrueDBGrid5.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid5.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid5.Name = "C1TrueDBGrid5"
        Me.C1TrueDBGrid5.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid5.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid5.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid5.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid5.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid5.TabIndex = 0
        Me.C1TrueDBGrid5.Text = "C1TrueDBGrid5"
        Me.C1TrueDBGrid5.PropBag = resources.GetString("C1TrueDBGrid5.PropBag")
        '
        'ContactString2BindingSource
        '
        Me.ContactString2BindingSource.DataMember = "ContactString2"
        Me.ContactString2BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Controls.Add(Me.C1TrueDBGrid6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Content1"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(660, 350)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(130, 40)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Update"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(460, 350)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(130, 40)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "Delete Row"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid6
        '
        Me.C1TrueDBGrid6.AllowAddNew = True
        Me.C1TrueDBGrid6.AllowDelete = True
        Me.C1TrueDBGrid6.DataSource = Me.Content1BindingSource
        Me.C1TrueDBGrid6.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid6.Images.Add(CType(resources.GetObject("C1TrueDBGrid6.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid6.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid6.Name = "C1TrueDBGrid6"
        Me.C1TrueDBGrid6.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid6.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid6.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid6.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid6.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid6.TabIndex = 0
        Me.C1TrueDBGrid6.Text = "C1TrueDBGrid6"
        Me.C1TrueDBGrid6.PropBag = resources.GetString("C1TrueDBGrid6.PropBag")
        '
        'Content1BindingSource
        '
        Me.Content1BindingSource.DataMember = "Content1"
        Me.Content1BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Button13)
        Me.TabPage7.Controls.Add(Me.Button12)
        Me.TabPage7.Controls.Add(Me.C1TrueDBGrid7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Content2"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(660, 350)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(130, 40)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "Update"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(460, 350)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(130, 40)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "Delete Row"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid7
        '
        Me.C1TrueDBGrid7.AllowAddNew = True
        Me.C1TrueDBGrid7.AllowDelete = True
        Me.C1TrueDBGrid7.DataSource = Me.Content2BindingSource
        Me.C1TrueDBGrid7.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid7.Images.Add(CType(resources.GetObject("C1TrueDBGrid7.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid7.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid7.Name = "C1TrueDBGrid7"
        Me.C1TrueDBGrid7.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid7.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid7.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid7.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid7.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid7.TabIndex = 0
        Me.C1TrueDBGrid7.Text = "C1TrueDBGrid7"
        Me.C1TrueDBGrid7.PropBag = resources.GetString("C1TrueDBGrid7.PropBag")
        '
        'Content2BindingSource
        '
        Me.Content2BindingSource.DataMember = "Content2"
        Me.Content2BindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Button15)
        Me.TabPage8.Controls.Add(Me.Button14)
        Me.TabPage8.Controls.Add(Me.C1TrueDBGrid8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "ReduceQuest"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(660, 350)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(130, 40)
        Me.Button15.TabIndex = 2
        Me.Button15.Text = "Update"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(460, 350)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(130, 40)
        Me.Button14.TabIndex = 1
        Me.Button14.Text = "Delete Row"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid8
        '
        Me.C1TrueDBGrid8.AllowAddNew = True
        Me.C1TrueDBGrid8.AllowDelete = True
        Me.C1TrueDBGrid8.DataSource = Me.ReduceQuestBindingSource
        Me.C1TrueDBGrid8.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid8.Images.Add(CType(resources.GetObject("C1TrueDBGrid8.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid8.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid8.Name = "C1TrueDBGrid8"
        Me.C1TrueDBGrid8.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid8.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid8.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid8.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid8.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid8.TabIndex = 0
        Me.C1TrueDBGrid8.Text = "C1TrueDBGrid8"
        Me.C1TrueDBGrid8.PropBag = resources.GetString("C1TrueDBGrid8.PropBag")
        '
        'ReduceQuestBindingSource
        '
        Me.ReduceQuestBindingSource.DataMember = "ReduceQuest"
        Me.ReduceQuestBindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Button17)
        Me.TabPage9.Controls.Add(Me.Button16)
        Me.TabPage9.Controls.Add(Me.C1TrueDBGrid9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "ReduceString"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(660, 350)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(130, 40)
        Me.Button17.TabIndex = 2
        Me.Button17.Text = "Update"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(460, 350)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(130, 40)
        Me.Button16.TabIndex = 1
        Me.Button16.Text = "Delete Row"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid9
        '
        Me.C1TrueDBGrid9.AllowAddNew = True
        Me.C1TrueDBGrid9.AllowDelete = True
        Me.C1TrueDBGrid9.DataSource = Me.ReduceStringBindingSource
        Me.C1TrueDBGrid9.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid9.Images.Add(CType(resources.GetObject("C1TrueDBGrid9.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid9.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid9.Name = "C1TrueDBGrid9"
        Me.C1TrueDBGrid9.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid9.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid9.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid9.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid9.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid9.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid9.TabIndex = 0
        Me.C1TrueDBGrid9.Text = "C1TrueDBGrid9"
        Me.C1TrueDBGrid9.PropBag = resources.GetString("C1TrueDBGrid9.PropBag")
        '
        'ReduceStringBindingSource
        '
        Me.ReduceStringBindingSource.DataMember = "ReduceString"
        Me.ReduceStringBindingSource.DataSource = Me.SA5DataSet
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.Button20)
        Me.TabPage10.Controls.Add(Me.Button19)
        Me.TabPage10.Controls.Add(Me.Button18)
        Me.TabPage10.Controls.Add(Me.C1TrueDBGrid10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(1254, 409)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "SpecialCase"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(760, 350)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(130, 40)
        Me.Button20.TabIndex = 3
        Me.Button20.Text = "Sort"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(560, 350)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(130, 40)
        Me.Button19.TabIndex = 2
        Me.Button19.Text = "Update"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(360, 350)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(130, 40)
        Me.Button18.TabIndex = 1
        Me.Button18.Text = "Delete Row"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'C1TrueDBGrid10
        '
        Me.C1TrueDBGrid10.AllowAddNew = True
        Me.C1TrueDBGrid10.AllowDelete = True
        Me.C1TrueDBGrid10.DataSource = Me.SpecialCaseBindingSource
        Me.C1TrueDBGrid10.GroupByCaption = "Drag a column header here to group by that column"
        Me.C1TrueDBGrid10.Images.Add(CType(resources.GetObject("C1TrueDBGrid10.Images"), System.Drawing.Image))
        Me.C1TrueDBGrid10.Location = New System.Drawing.Point(15, 25)
        Me.C1TrueDBGrid10.Name = "C1TrueDBGrid10"
        Me.C1TrueDBGrid10.PreviewInfo.Location = New System.Drawing.Point(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.Size = New System.Drawing.Size(0, 0)
        Me.C1TrueDBGrid10.PreviewInfo.ZoomFactor = 75.0R
        Me.C1TrueDBGrid10.PrintInfo.PageSettings = CType(resources.GetObject("C1TrueDBGrid10.PrintInfo.PageSettings"), System.Drawing.Printing.PageSettings)
        Me.C1TrueDBGrid10.Size = New System.Drawing.Size(1222, 300)
        Me.C1TrueDBGrid10.TabIndex = 0
        Me.C1TrueDBGrid10.Text = "C1TrueDBGrid10"
        Me.C1TrueDBGrid10.PropBag = resources.GetString("C1TrueDBGrid10.PropBag")
        '
        'SpecialCaseBindingSource
        '
        Me.SpecialCaseBindingSource.DataMember = "SpecialCase"
        Me.SpecialCaseBindingSource.DataSource = Me.SA5DataSet
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1289, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ExitToolStripMenuItem.Text = "&Close"
        '
        'BasicInfoTableAdapter
        '
        Me.BasicInfoTableAdapter.ClearBeforeFill = True
        '
        'Contact1TableAdapter
        '
        Me.Contact1TableAdapter.ClearBeforeFill = True
        '
        'Contact2TableAdapter
        '
        Me.Contact2TableAdapter.ClearBeforeFill = True
        '
        'ContactString1TableAdapter
        '
        Me.ContactString1TableAdapter.ClearBeforeFill = True
        '
        'ContactString2TableAdapter
        '
        Me.ContactString2TableAdapter.ClearBeforeFill = True
        '
        'Content1TableAdapter
        '
        Me.Content1TableAdapter.ClearBeforeFill = True
        '
        'Content2TableAdapter
        '
        Me.Content2TableAdapter.ClearBeforeFill = True
        '
        'ReduceQuestTableAdapter
        '
        Me.ReduceQuestTableAdapter.ClearBeforeFill = True
        '
        'ReduceStringTableAdapter
        '
        Me.ReduceStringTableAdapter.ClearBeforeFill = True
        '
        'SpecialCaseTableAdapter
        '
        Me.SpecialCaseTableAdapter.ClearBeforeFill = True
        '
        'EditBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1289, 472)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "EditBox"
        Me.Text = "EditBox"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.C1TrueDBGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasicInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SA5DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.C1TrueDBGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.C1TrueDBGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Contact2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.C1TrueDBGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactString1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        CType(Me.C1TrueDBGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ContactString2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        CType(Me.C1TrueDBGrid6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Content1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        CType(Me.C1TrueDBGrid7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Content2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        CType(Me.C1TrueDBGrid8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReduceQuestBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        CType(Me.C1TrueDBGrid9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReduceStringBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        CType(Me.C1TrueDBGrid10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpecialCaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents C1TrueDBGrid1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents SA5DataSet As SpeechRecignition5.SA5DataSet
    Friend WithEvents BasicInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BasicInfoTableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.BasicInfoTableAdapter
    Friend WithEvents C1TrueDBGrid2 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Contact1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contact1TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.Contact1TableAdapter
    Friend WithEvents C1TrueDBGrid3 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Contact2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Contact2TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.Contact2TableAdapter
    Friend WithEvents C1TrueDBGrid4 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents ContactString1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactString1TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.ContactString1TableAdapter
    Friend WithEvents C1TrueDBGrid5 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents ContactString2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ContactString2TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.ContactString2TableAdapter
    Friend WithEvents C1TrueDBGrid6 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Content1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Content1TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.Content1TableAdapter
    Friend WithEvents C1TrueDBGrid7 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Content2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Content2TableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.Content2TableAdapter
    Friend WithEvents C1TrueDBGrid8 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents ReduceQuestBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReduceQuestTableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.ReduceQuestTableAdapter
    Friend WithEvents C1TrueDBGrid9 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents ReduceStringBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ReduceStringTableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.ReduceStringTableAdapter
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents C1TrueDBGrid10 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents SpecialCaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SpecialCaseTableAdapter As SpeechRecignition5.SA5DataSetTableAdapters.SpecialCaseTableAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
