<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChooseSMTP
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboSMTPChooser = New System.Windows.Forms.ComboBox()
        Me.txtSMTP = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 113)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(19, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(386, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Couldn't send mail with default SMTP server! Please select or type SMTP server!"
        '
        'cboSMTPChooser
        '
        Me.cboSMTPChooser.FormattingEnabled = True
        Me.cboSMTPChooser.Items.AddRange(New Object() {"Belgische providers", "Euronet: smtp.euronet.be", "Online Antwerpen: smtp.antw.online.be", "Online Brussel: smtp.brus.online.be", "Pandora: uit.pandora.be", "Ping: relay.ping.be", "Planet Internet: mailhost.planetinternet.be", "Skynet: relay.skynet.be", "Telenet: uit.telenet.be", "Wanadoo: smtp.wanadoo.be", "WorldOnline: smtp.worldonline.be", "XS4ALL: smtp.xs4all.be", "", "Nederlandse providers", "@Home: mail.home.nl", "Alice : out.alice.nl", "12Move: smtp.12move.nl", "A2000: smtp.chello.nl", "Bart: mail.bart.nl", "Belgacom: relay.belgacom.net", "Casema: smtp.casema.nl", "Chello: smtp.chello.nl", "Cistron: smtp.cistron.nl", "DDS: smtp.dds.nl", "Euronet: smtp.euronet.nl", "Freeler: smtp.freeler.nl", "Gateway to Internet: mail.e-post.nl", "GlobalXS: smtp.globalxs.nl", "HCCnet: smtp.hccnet.nl", "HetNet: mailhost.hetnet.nl", "Home: mail.home.nl", "IAE: mail.iae.nl", "Kabelfoon: smtp.kabelfoon.nl", "Knoware: smtp.knoware.nl", "KPN: mail.direct-adsl.nl", "KPN Office DSL: smtp.kpn-officedsl.nl", "Luna: smtp.luna.nl", "Orange: smtp.orange.nl", "Planet Internet: mail.planet.nl", "Scarlet: smtp.scarlet.nl", "Speedlinq: mail.uwspeedlinqnaam.speedlinq.nl", "Tele2: smtp.tele2.nl", "Telfort: smtp.telfort.nl", "Tiscali: smtp.tiscali.nl", "TMFweb: mail.username.tmfweb.nl", "UPC: smtp.chello.nl", "UUNet: smtp.nl.net", "Wanadoo: smtp.wanadoo.nl", "Wirehub: smtp.wirehub.nl", "XS4ALL: smtp.xs4all.nl", "WXS: mail.planet.nl", "ZeelandNet: mail.zeelandnet.nl", "Ziggo: smtp.ziggo.nl"})
        Me.cboSMTPChooser.Location = New System.Drawing.Point(17, 42)
        Me.cboSMTPChooser.Name = "cboSMTPChooser"
        Me.cboSMTPChooser.Size = New System.Drawing.Size(387, 21)
        Me.cboSMTPChooser.TabIndex = 2
        '
        'txtSMTP
        '
        Me.txtSMTP.Location = New System.Drawing.Point(108, 79)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.Size = New System.Drawing.Size(296, 20)
        Me.txtSMTP.TabIndex = 3
        Me.txtSMTP.Text = "smtp.ccat.be"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "SMTP Server : "
        '
        'ChooseSMTP
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 154)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSMTP)
        Me.Controls.Add(Me.cboSMTPChooser)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChooseSMTP"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ChooseSMTP"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboSMTPChooser As System.Windows.Forms.ComboBox
    Friend WithEvents txtSMTP As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
