<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DalmevelPropertyPage
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DalmevelPropertyPage))
        Me.lblScheduleInfo = New System.Windows.Forms.Label
        Me.rbScheduledRoom = New System.Windows.Forms.RadioButton
        Me.rbPreferredRoom = New System.Windows.Forms.RadioButton
        Me.lblServerAddress = New System.Windows.Forms.Label
        Me.txtServer = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.cmdVerify = New System.Windows.Forms.Button
        Me.lblLine1 = New System.Windows.Forms.Label
        Me.lblUserOptions = New System.Windows.Forms.Label
        Me.lblLine2 = New System.Windows.Forms.Label
        Me.lblSchedulingOptions = New System.Windows.Forms.Label
        Me.lblProductVersion = New System.Windows.Forms.Label
        Me.lblProductName = New System.Windows.Forms.Label
        Me.chkAddPIN = New System.Windows.Forms.CheckBox
        Me.lbl = New System.Windows.Forms.Label
        Me.pnlLogo = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'lblScheduleInfo
        '
        resources.ApplyResources(Me.lblScheduleInfo, "lblScheduleInfo")
        Me.lblScheduleInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblScheduleInfo.Name = "lblScheduleInfo"
        '
        'rbScheduledRoom
        '
        resources.ApplyResources(Me.rbScheduledRoom, "rbScheduledRoom")
        Me.rbScheduledRoom.Name = "rbScheduledRoom"
        Me.rbScheduledRoom.TabStop = True
        Me.rbScheduledRoom.UseVisualStyleBackColor = True
        '
        'rbPreferredRoom
        '
        resources.ApplyResources(Me.rbPreferredRoom, "rbPreferredRoom")
        Me.rbPreferredRoom.Name = "rbPreferredRoom"
        Me.rbPreferredRoom.TabStop = True
        Me.rbPreferredRoom.UseVisualStyleBackColor = True
        '
        'lblServerAddress
        '
        resources.ApplyResources(Me.lblServerAddress, "lblServerAddress")
        Me.lblServerAddress.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblServerAddress.Name = "lblServerAddress"
        '
        'txtServer
        '
        resources.ApplyResources(Me.txtServer, "txtServer")
        Me.txtServer.Name = "txtServer"
        '
        'lblUserName
        '
        resources.ApplyResources(Me.lblUserName, "lblUserName")
        Me.lblUserName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblUserName.Name = "lblUserName"
        '
        'txtUserName
        '
        resources.ApplyResources(Me.txtUserName, "txtUserName")
        Me.txtUserName.Name = "txtUserName"
        '
        'lblPassword
        '
        resources.ApplyResources(Me.lblPassword, "lblPassword")
        Me.lblPassword.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.UseMnemonic = False
        '
        'txtPassword
        '
        resources.ApplyResources(Me.txtPassword, "txtPassword")
        Me.txtPassword.Name = "txtPassword"
        '
        'cmdVerify
        '
        resources.ApplyResources(Me.cmdVerify, "cmdVerify")
        Me.cmdVerify.Name = "cmdVerify"
        Me.cmdVerify.UseVisualStyleBackColor = True
        '
        'lblLine1
        '
        resources.ApplyResources(Me.lblLine1, "lblLine1")
        Me.lblLine1.BackColor = System.Drawing.Color.Gray
        Me.lblLine1.Name = "lblLine1"
        '
        'lblUserOptions
        '
        resources.ApplyResources(Me.lblUserOptions, "lblUserOptions")
        Me.lblUserOptions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblUserOptions.Name = "lblUserOptions"
        Me.lblUserOptions.UseMnemonic = False
        '
        'lblLine2
        '
        resources.ApplyResources(Me.lblLine2, "lblLine2")
        Me.lblLine2.BackColor = System.Drawing.Color.Gray
        Me.lblLine2.Name = "lblLine2"
        '
        'lblSchedulingOptions
        '
        resources.ApplyResources(Me.lblSchedulingOptions, "lblSchedulingOptions")
        Me.lblSchedulingOptions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblSchedulingOptions.Name = "lblSchedulingOptions"
        Me.lblSchedulingOptions.UseMnemonic = False
        '
        'lblProductVersion
        '
        resources.ApplyResources(Me.lblProductVersion, "lblProductVersion")
        Me.lblProductVersion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblProductVersion.Name = "lblProductVersion"
        '
        'lblProductName
        '
        resources.ApplyResources(Me.lblProductName, "lblProductName")
        Me.lblProductName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblProductName.Name = "lblProductName"
        '
        'chkAddPIN
        '
        resources.ApplyResources(Me.chkAddPIN, "chkAddPIN")
        Me.chkAddPIN.Name = "chkAddPIN"
        Me.chkAddPIN.UseVisualStyleBackColor = True
        '
        'lbl
        '
        resources.ApplyResources(Me.lbl, "lbl")
        Me.lbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl.Name = "lbl"
        '
        'pnlLogo
        '
        resources.ApplyResources(Me.pnlLogo, "pnlLogo")
        Me.pnlLogo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlLogo.Name = "pnlLogo"
        '
        'DalmevelPropertyPage
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.pnlLogo)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.lblProductVersion)
        Me.Controls.Add(Me.lblUserOptions)
        Me.Controls.Add(Me.lblSchedulingOptions)
        Me.Controls.Add(Me.lblLine1)
        Me.Controls.Add(Me.lblServerAddress)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.cmdVerify)
        Me.Controls.Add(Me.lblLine2)
        Me.Controls.Add(Me.lblScheduleInfo)
        Me.Controls.Add(Me.rbScheduledRoom)
        Me.Controls.Add(Me.chkAddPIN)
        Me.Controls.Add(Me.rbPreferredRoom)
        Me.Name = "DalmevelPropertyPage"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents cmdVerify As System.Windows.Forms.Button
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblServerAddress As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents rbPreferredRoom As System.Windows.Forms.RadioButton
    Friend WithEvents rbScheduledRoom As System.Windows.Forms.RadioButton
    Friend WithEvents lblScheduleInfo As System.Windows.Forms.Label
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents lblUserOptions As System.Windows.Forms.Label
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents lblSchedulingOptions As System.Windows.Forms.Label
    Friend WithEvents lblProductVersion As System.Windows.Forms.Label
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents chkAddPIN As System.Windows.Forms.CheckBox
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents pnlLogo As System.Windows.Forms.Panel
End Class
