<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class VoiceInputDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.lblPrompt = New System.Windows.Forms.Label()
        Me.txtSpeech = New System.Windows.Forms.TextBox()
        Me.pbSpeech = New System.Windows.Forms.ProgressBar()
        Me.btnSpeakDone = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPrompt
        '
        Me.lblPrompt.AutoEllipsis = True
        Me.lblPrompt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrompt.Location = New System.Drawing.Point(20, 9)
        Me.lblPrompt.Name = "lblPrompt"
        Me.lblPrompt.Size = New System.Drawing.Size(450, 101)
        Me.lblPrompt.TabIndex = 0
        Me.lblPrompt.Text = "Label1"
        '
        'txtSpeech
        '
        Me.txtSpeech.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSpeech.Location = New System.Drawing.Point(25, 113)
        Me.txtSpeech.Multiline = True
        Me.txtSpeech.Name = "txtSpeech"
        Me.txtSpeech.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSpeech.Size = New System.Drawing.Size(445, 112)
        Me.txtSpeech.TabIndex = 1
        '
        'pbSpeech
        '
        Me.pbSpeech.Location = New System.Drawing.Point(25, 242)
        Me.pbSpeech.Name = "pbSpeech"
        Me.pbSpeech.Size = New System.Drawing.Size(325, 24)
        Me.pbSpeech.TabIndex = 2
        '
        'btnSpeakDone
        '
        Me.btnSpeakDone.Location = New System.Drawing.Point(362, 235)
        Me.btnSpeakDone.Name = "btnSpeakDone"
        Me.btnSpeakDone.Size = New System.Drawing.Size(108, 35)
        Me.btnSpeakDone.TabIndex = 3
        Me.btnSpeakDone.Text = "Speak Done"
        Me.btnSpeakDone.UseVisualStyleBackColor = True
        '
        'VoiceInputDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(496, 289)
        Me.Controls.Add(Me.btnSpeakDone)
        Me.Controls.Add(Me.pbSpeech)
        Me.Controls.Add(Me.txtSpeech)
        Me.Controls.Add(Me.lblPrompt)
        Me.Name = "VoiceInputDialog"
        Me.Text = "Auditor Message"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblPrompt As Label
    Friend WithEvents txtSpeech As TextBox
    Friend WithEvents pbSpeech As ProgressBar
    Friend WithEvents btnSpeakDone As Button
End Class
