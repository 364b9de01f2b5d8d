<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInstaller
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInstaller))
        Me.lblWelcome = New System.Windows.Forms.Label
        Me.lblProductDesc = New System.Windows.Forms.Label
        Me.btnInstallSoftware = New System.Windows.Forms.Button
        Me.lblClicktoInstall = New System.Windows.Forms.Label
        Me.btnVisitWebsite = New System.Windows.Forms.Button
        Me.lblVisitWebsite = New System.Windows.Forms.Label
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblExit = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Notification = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblWelcome
        '
        Me.lblWelcome.AutoSize = True
        Me.lblWelcome.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWelcome.Location = New System.Drawing.Point(94, 86)
        Me.lblWelcome.Name = "lblWelcome"
        Me.lblWelcome.Size = New System.Drawing.Size(421, 18)
        Me.lblWelcome.TabIndex = 0
        Me.lblWelcome.Text = "Welcome to the Business Management System!"
        '
        'lblProductDesc
        '
        Me.lblProductDesc.AutoSize = True
        Me.lblProductDesc.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProductDesc.Location = New System.Drawing.Point(116, 113)
        Me.lblProductDesc.Name = "lblProductDesc"
        Me.lblProductDesc.Size = New System.Drawing.Size(460, 98)
        Me.lblProductDesc.TabIndex = 1
        Me.lblProductDesc.Text = resources.GetString("lblProductDesc.Text")
        '
        'btnInstallSoftware
        '
        Me.btnInstallSoftware.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnInstallSoftware.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnInstallSoftware.Location = New System.Drawing.Point(61, 267)
        Me.btnInstallSoftware.Name = "btnInstallSoftware"
        Me.btnInstallSoftware.Size = New System.Drawing.Size(138, 27)
        Me.btnInstallSoftware.TabIndex = 2
        Me.btnInstallSoftware.Text = "Install Software"
        Me.btnInstallSoftware.UseVisualStyleBackColor = True
        '
        'lblClicktoInstall
        '
        Me.lblClicktoInstall.AutoSize = True
        Me.lblClicktoInstall.Location = New System.Drawing.Point(206, 274)
        Me.lblClicktoInstall.Name = "lblClicktoInstall"
        Me.lblClicktoInstall.Size = New System.Drawing.Size(348, 13)
        Me.lblClicktoInstall.TabIndex = 3
        Me.lblClicktoInstall.Text = "Click on this button to install the Business Management System Software"
        '
        'btnVisitWebsite
        '
        Me.btnVisitWebsite.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnVisitWebsite.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnVisitWebsite.Location = New System.Drawing.Point(62, 326)
        Me.btnVisitWebsite.Name = "btnVisitWebsite"
        Me.btnVisitWebsite.Size = New System.Drawing.Size(138, 27)
        Me.btnVisitWebsite.TabIndex = 4
        Me.btnVisitWebsite.Text = "Visit MelroTec' Website"
        Me.btnVisitWebsite.UseVisualStyleBackColor = True
        '
        'lblVisitWebsite
        '
        Me.lblVisitWebsite.AutoSize = True
        Me.lblVisitWebsite.Location = New System.Drawing.Point(206, 333)
        Me.lblVisitWebsite.Name = "lblVisitWebsite"
        Me.lblVisitWebsite.Size = New System.Drawing.Size(229, 13)
        Me.lblVisitWebsite.TabIndex = 5
        Me.lblVisitWebsite.Text = "Click this visit the MelroTec International website"
        '
        'btnExit
        '
        Me.btnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnExit.Location = New System.Drawing.Point(61, 389)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(138, 27)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblExit
        '
        Me.lblExit.AutoSize = True
        Me.lblExit.Location = New System.Drawing.Point(206, 396)
        Me.lblExit.Name = "lblExit"
        Me.lblExit.Size = New System.Drawing.Size(225, 13)
        Me.lblExit.TabIndex = 7
        Me.lblExit.Text = "Click this button to Exit the installation program"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.WindowsApplication1.My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(71, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(464, 61)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'Notification
        '
        Me.Notification.AutoSize = True
        Me.Notification.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notification.Location = New System.Drawing.Point(6, 217)
        Me.Notification.Name = "Notification"
        Me.Notification.Size = New System.Drawing.Size(650, 26)
        Me.Notification.TabIndex = 19
        Me.Notification.Text = resources.GetString("Notification.Text")
        '
        'frmInstaller
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(663, 496)
        Me.Controls.Add(Me.Notification)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblExit)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblVisitWebsite)
        Me.Controls.Add(Me.btnVisitWebsite)
        Me.Controls.Add(Me.lblClicktoInstall)
        Me.Controls.Add(Me.btnInstallSoftware)
        Me.Controls.Add(Me.lblProductDesc)
        Me.Controls.Add(Me.lblWelcome)
        Me.Name = "frmInstaller"
        Me.Text = "MelroTec International Software Installation Program"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblWelcome As System.Windows.Forms.Label
    Friend WithEvents lblProductDesc As System.Windows.Forms.Label
    Friend WithEvents btnInstallSoftware As System.Windows.Forms.Button
    Friend WithEvents lblClicktoInstall As System.Windows.Forms.Label
    Friend WithEvents btnVisitWebsite As System.Windows.Forms.Button
    Friend WithEvents lblVisitWebsite As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblExit As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Notification As System.Windows.Forms.Label

End Class
