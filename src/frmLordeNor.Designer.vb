<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLordeNor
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
        Me.lblSMTP = New System.Windows.Forms.Label()
        Me.cmdChooseSMTP = New System.Windows.Forms.Button()
        Me.cmdCultureTest = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblSMTP
        '
        Me.lblSMTP.AutoSize = True
        Me.lblSMTP.Location = New System.Drawing.Point(19, 18)
        Me.lblSMTP.Name = "lblSMTP"
        Me.lblSMTP.Size = New System.Drawing.Size(73, 13)
        Me.lblSMTP.TabIndex = 0
        Me.lblSMTP.Text = "smtp.ccat.be"
        '
        'cmdChooseSMTP
        '
        Me.cmdChooseSMTP.Location = New System.Drawing.Point(17, 45)
        Me.cmdChooseSMTP.Name = "cmdChooseSMTP"
        Me.cmdChooseSMTP.Size = New System.Drawing.Size(120, 23)
        Me.cmdChooseSMTP.TabIndex = 1
        Me.cmdChooseSMTP.Text = "Choose SMTP"
        Me.cmdChooseSMTP.UseVisualStyleBackColor = True
        '
        'cmdCultureTest
        '
        Me.cmdCultureTest.Location = New System.Drawing.Point(147, 45)
        Me.cmdCultureTest.Name = "cmdCultureTest"
        Me.cmdCultureTest.Size = New System.Drawing.Size(120, 23)
        Me.cmdCultureTest.TabIndex = 2
        Me.cmdCultureTest.Text = "Culture test"
        Me.cmdCultureTest.UseVisualStyleBackColor = True
        '
        'frmLordeNor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 86)
        Me.Controls.Add(Me.cmdCultureTest)
        Me.Controls.Add(Me.cmdChooseSMTP)
        Me.Controls.Add(Me.lblSMTP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmLordeNor"
        Me.Text = "LordeNor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSMTP As System.Windows.Forms.Label
    Friend WithEvents cmdChooseSMTP As System.Windows.Forms.Button
    Friend WithEvents cmdCultureTest As System.Windows.Forms.Button

End Class
