<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersistanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HighToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MediumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveSessionText = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SpecialCaseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SA5DataSet = New SpeechRecignition5.SA5DataSet()
        Me.BasicInfoTableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.BasicInfoTableAdapter()
        Me.Contact1TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.Contact1TableAdapter()
        Me.Contact2TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.Contact2TableAdapter()
        Me.ContactString2TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.ContactString2TableAdapter()
        Me.ContactString1TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.ContactString1TableAdapter()
        Me.Content1TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.Content1TableAdapter()
        Me.Content2TableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.Content2TableAdapter()
        Me.ReduceQuestTableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.ReduceQuestTableAdapter()
        Me.ReduceStringTableAdapter1 = New SpeechRecignition5.SA5DataSetTableAdapters.ReduceStringTableAdapter()
        Me.SpecialCaseTableAdapter = New SpeechRecignition5.SA5DataSetTableAdapters.SpecialCaseTableAdapter()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SpecialCaseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SA5DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSaveSessionText, Me.PersistanceToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "&File"
        '
        'PersistanceToolStripMenuItem
        '
        Me.PersistanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HighToolStripMenuItem, Me.MediumToolStripMenuItem, Me.LowToolStripMenuItem})
        Me.PersistanceToolStripMenuItem.Name = "PersistanceToolStripMenuItem"
        Me.PersistanceToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PersistanceToolStripMenuItem.Text = "&Persistence"
        '
        'HighToolStripMenuItem
        '
        Me.HighToolStripMenuItem.Name = "HighToolStripMenuItem"
        Me.HighToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.HighToolStripMenuItem.Text = "High"
        '
        'MediumToolStripMenuItem
        '
        Me.MediumToolStripMenuItem.Checked = True
        Me.MediumToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MediumToolStripMenuItem.Name = "MediumToolStripMenuItem"
        Me.MediumToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.MediumToolStripMenuItem.Text = "Medium"
        '
        'LowToolStripMenuItem
        '
        Me.LowToolStripMenuItem.Name = "LowToolStripMenuItem"
        Me.LowToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.LowToolStripMenuItem.Text = "Low"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(177, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'mnuSaveSessionText
        '
        Me.mnuSaveSessionText.Name = "mnuSaveSessionText"
        Me.mnuSaveSessionText.Size = New System.Drawing.Size(180, 22)
        Me.mnuSaveSessionText.Text = "&Save Session"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(281, 399)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(130, 40)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.Location = New System.Drawing.Point(26, 44)
        Me.TextBox1.MaxLength = 100000
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(640, 337)
        Me.TextBox1.TabIndex = 4
        '
        'Timer1
        '
        '
        'SA5DataSet
        '
        Me.SA5DataSet.DataSetName = "SA5DataSet"
        Me.SA5DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BasicInfoTableAdapter1
        '
        Me.BasicInfoTableAdapter1.ClearBeforeFill = True
        '
        'Contact1TableAdapter1
        '
        Me.Contact1TableAdapter1.ClearBeforeFill = True
        '
        'Contact2TableAdapter1
        '
        Me.Contact2TableAdapter1.ClearBeforeFill = True
        '
        'ContactString2TableAdapter1
        '
        Me.ContactString2TableAdapter1.ClearBeforeFill = True
        '
        'ContactString1TableAdapter1
        '
        Me.ContactString1TableAdapter1.ClearBeforeFill = True
        '
        'Content1TableAdapter1
        '
        Me.Content1TableAdapter1.ClearBeforeFill = True
        '
        'Content2TableAdapter1
        '
        Me.Content2TableAdapter1.ClearBeforeFill = True
        '
        'ReduceQuestTableAdapter1
        '
        Me.ReduceQuestTableAdapter1.ClearBeforeFill = True
        '
        'ReduceStringTableAdapter1
        '
        Me.ReduceStringTableAdapter1.ClearBeforeFill = True
        '
        'SpecialCaseTableAdapter
        '
        Me.SpecialCaseTableAdapter.ClearBeforeFill = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 460)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Main"
        Me.Text = " Synthetic Auditor"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.SpecialCaseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SA5DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PersistanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HighToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpecialCaseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SA5DataSet As SA5DataSet
    Friend WithEvents BasicInfoTableAdapter1 As SA5DataSetTableAdapters.BasicInfoTableAdapter
    Friend WithEvents Contact1TableAdapter1 As SA5DataSetTableAdapters.Contact1TableAdapter
    Friend WithEvents Contact2TableAdapter1 As SA5DataSetTableAdapters.Contact2TableAdapter
    Friend WithEvents ContactString2TableAdapter1 As SA5DataSetTableAdapters.ContactString2TableAdapter
    Friend WithEvents ContactString1TableAdapter1 As SA5DataSetTableAdapters.ContactString1TableAdapter
    Friend WithEvents Content1TableAdapter1 As SA5DataSetTableAdapters.Content1TableAdapter
    Friend WithEvents Content2TableAdapter1 As SA5DataSetTableAdapters.Content2TableAdapter
    Friend WithEvents ReduceQuestTableAdapter1 As SA5DataSetTableAdapters.ReduceQuestTableAdapter
    Friend WithEvents ReduceStringTableAdapter1 As SA5DataSetTableAdapters.ReduceStringTableAdapter
    Friend WithEvents SpecialCaseTableAdapter As SA5DataSetTableAdapters.SpecialCaseTableAdapter
    Friend WithEvents mnuSaveSessionText As System.Windows.Forms.ToolStripMenuItem
End Class
