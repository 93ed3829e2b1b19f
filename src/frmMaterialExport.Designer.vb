<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaterialExport
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.txtServer = New System.Windows.Forms.TextBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.lblPW = New System.Windows.Forms.Label()
        Me.txtPW = New System.Windows.Forms.TextBox()
        Me.lblMySQL_DB = New System.Windows.Forms.Label()
        Me.txtMySQL_DB = New System.Windows.Forms.TextBox()
        Me.lblDB_Auswahl = New System.Windows.Forms.Label()
        Me.rbMySQL = New System.Windows.Forms.RadioButton()
        Me.rbAccess = New System.Windows.Forms.RadioButton()
        Me.lblMaterialMDB_Path = New System.Windows.Forms.Label()
        Me.txtMaterialMDB_Path = New System.Windows.Forms.TextBox()
        Me.lblSQLite_Path = New System.Windows.Forms.Label()
        Me.txtSQLite_Path = New System.Windows.Forms.TextBox()
        Me.lblTransferUser = New System.Windows.Forms.Label()
        Me.txtTransferUser = New System.Windows.Forms.TextBox()
        Me.lblTransferPW = New System.Windows.Forms.Label()
        Me.txtTransferPW = New System.Windows.Forms.TextBox()
        Me.btnExport = New System.Windows.Forms.Button()
        Me.btnUpload = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblServer
        '
        Me.lblServer.AutoSize = True
        Me.lblServer.Location = New System.Drawing.Point(12, 18)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.TabIndex = 0
        Me.lblServer.Text = "Server:"
        '
        'txtServer
        '
        Me.txtServer.Location = New System.Drawing.Point(150, 15)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(298, 20)
        Me.txtServer.TabIndex = 1
        '
        'lblPort
        '
        Me.lblPort.AutoSize = True
        Me.lblPort.Location = New System.Drawing.Point(12, 46)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.TabIndex = 2
        Me.lblPort.Text = "Port:"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(150, 43)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(298, 20)
        Me.txtPort.TabIndex = 3
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(12, 74)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.TabIndex = 4
        Me.lblUser.Text = "Benutzer:"
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(150, 71)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(298, 20)
        Me.txtUser.TabIndex = 5
        '
        'lblPW
        '
        Me.lblPW.AutoSize = True
        Me.lblPW.Location = New System.Drawing.Point(12, 102)
        Me.lblPW.Name = "lblPW"
        Me.lblPW.TabIndex = 6
        Me.lblPW.Text = "Passwort:"
        '
        'txtPW
        '
        Me.txtPW.Location = New System.Drawing.Point(150, 99)
        Me.txtPW.Name = "txtPW"
        Me.txtPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPW.Size = New System.Drawing.Size(298, 20)
        Me.txtPW.TabIndex = 7
        '
        'lblMySQL_DB
        '
        Me.lblMySQL_DB.AutoSize = True
        Me.lblMySQL_DB.Location = New System.Drawing.Point(12, 130)
        Me.lblMySQL_DB.Name = "lblMySQL_DB"
        Me.lblMySQL_DB.TabIndex = 8
        Me.lblMySQL_DB.Text = "Datenbank:"
        '
        'txtMySQL_DB
        '
        Me.txtMySQL_DB.Location = New System.Drawing.Point(150, 127)
        Me.txtMySQL_DB.Name = "txtMySQL_DB"
        Me.txtMySQL_DB.Size = New System.Drawing.Size(298, 20)
        Me.txtMySQL_DB.TabIndex = 9
        '
        'lblDB_Auswahl
        '
        Me.lblDB_Auswahl.AutoSize = True
        Me.lblDB_Auswahl.Location = New System.Drawing.Point(12, 158)
        Me.lblDB_Auswahl.Name = "lblDB_Auswahl"
        Me.lblDB_Auswahl.TabIndex = 10
        Me.lblDB_Auswahl.Text = "Datenbank-Art:"
        '
        'rbMySQL
        '
        Me.rbMySQL.AutoSize = True
        Me.rbMySQL.Location = New System.Drawing.Point(150, 155)
        Me.rbMySQL.Name = "rbMySQL"
        Me.rbMySQL.TabIndex = 11
        Me.rbMySQL.Text = "MySQL"
        '
        'rbAccess
        '
        Me.rbAccess.AutoSize = True
        Me.rbAccess.Location = New System.Drawing.Point(240, 155)
        Me.rbAccess.Name = "rbAccess"
        Me.rbAccess.TabIndex = 12
        Me.rbAccess.Text = "Access"
        '
        'lblMaterialMDB_Path
        '
        Me.lblMaterialMDB_Path.AutoSize = True
        Me.lblMaterialMDB_Path.Location = New System.Drawing.Point(12, 186)
        Me.lblMaterialMDB_Path.Name = "lblMaterialMDB_Path"
        Me.lblMaterialMDB_Path.TabIndex = 13
        Me.lblMaterialMDB_Path.Text = "Access-Datei:"
        '
        'txtMaterialMDB_Path
        '
        Me.txtMaterialMDB_Path.Location = New System.Drawing.Point(150, 183)
        Me.txtMaterialMDB_Path.Name = "txtMaterialMDB_Path"
        Me.txtMaterialMDB_Path.Size = New System.Drawing.Size(298, 20)
        Me.txtMaterialMDB_Path.TabIndex = 14
        '
        'lblSQLite_Path
        '
        Me.lblSQLite_Path.AutoSize = True
        Me.lblSQLite_Path.Location = New System.Drawing.Point(12, 214)
        Me.lblSQLite_Path.Name = "lblSQLite_Path"
        Me.lblSQLite_Path.TabIndex = 15
        Me.lblSQLite_Path.Text = "SQLite-Datei:"
        '
        'txtSQLite_Path
        '
        Me.txtSQLite_Path.Location = New System.Drawing.Point(150, 211)
        Me.txtSQLite_Path.Name = "txtSQLite_Path"
        Me.txtSQLite_Path.Size = New System.Drawing.Size(298, 20)
        Me.txtSQLite_Path.TabIndex = 16
        '
        'lblTransferUser
        '
        Me.lblTransferUser.AutoSize = True
        Me.lblTransferUser.Location = New System.Drawing.Point(12, 242)
        Me.lblTransferUser.Name = "lblTransferUser"
        Me.lblTransferUser.TabIndex = 17
        Me.lblTransferUser.Text = "Transfer-Benutzer:"
        '
        'txtTransferUser
        '
        Me.txtTransferUser.Location = New System.Drawing.Point(150, 239)
        Me.txtTransferUser.Name = "txtTransferUser"
        Me.txtTransferUser.Size = New System.Drawing.Size(298, 20)
        Me.txtTransferUser.TabIndex = 18
        '
        'lblTransferPW
        '
        Me.lblTransferPW.AutoSize = True
        Me.lblTransferPW.Location = New System.Drawing.Point(12, 270)
        Me.lblTransferPW.Name = "lblTransferPW"
        Me.lblTransferPW.TabIndex = 19
        Me.lblTransferPW.Text = "Transfer-Passwort:"
        '
        'txtTransferPW
        '
        Me.txtTransferPW.Location = New System.Drawing.Point(150, 267)
        Me.txtTransferPW.Name = "txtTransferPW"
        Me.txtTransferPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtTransferPW.Size = New System.Drawing.Size(298, 20)
        Me.txtTransferPW.TabIndex = 20
        '
        'btnExport
        '
        Me.btnExport.Location = New System.Drawing.Point(150, 300)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(100, 25)
        Me.btnExport.TabIndex = 21
        Me.btnExport.Text = "Exportieren"
        Me.btnExport.UseVisualStyleBackColor = True
        '
        'btnUpload
        '
        Me.btnUpload.Location = New System.Drawing.Point(260, 300)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(100, 25)
        Me.btnUpload.TabIndex = 22
        Me.btnUpload.Text = "Hochladen"
        Me.btnUpload.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(12, 335)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(436, 40)
        Me.lblStatus.TabIndex = 23
        '
        'frmMaterialExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(460, 385)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.txtTransferPW)
        Me.Controls.Add(Me.lblTransferPW)
        Me.Controls.Add(Me.txtTransferUser)
        Me.Controls.Add(Me.lblTransferUser)
        Me.Controls.Add(Me.txtSQLite_Path)
        Me.Controls.Add(Me.lblSQLite_Path)
        Me.Controls.Add(Me.txtMaterialMDB_Path)
        Me.Controls.Add(Me.lblMaterialMDB_Path)
        Me.Controls.Add(Me.rbAccess)
        Me.Controls.Add(Me.rbMySQL)
        Me.Controls.Add(Me.lblDB_Auswahl)
        Me.Controls.Add(Me.txtMySQL_DB)
        Me.Controls.Add(Me.lblMySQL_DB)
        Me.Controls.Add(Me.txtPW)
        Me.Controls.Add(Me.lblPW)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.lblPort)
        Me.Controls.Add(Me.txtServer)
        Me.Controls.Add(Me.lblServer)
        Me.Name = "frmMaterialExport"
        Me.Text = "Material SQLite Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents txtServer As System.Windows.Forms.TextBox
    Friend WithEvents lblPort As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents lblPW As System.Windows.Forms.Label
    Friend WithEvents txtPW As System.Windows.Forms.TextBox
    Friend WithEvents lblMySQL_DB As System.Windows.Forms.Label
    Friend WithEvents txtMySQL_DB As System.Windows.Forms.TextBox
    Friend WithEvents lblDB_Auswahl As System.Windows.Forms.Label
    Friend WithEvents rbMySQL As System.Windows.Forms.RadioButton
    Friend WithEvents rbAccess As System.Windows.Forms.RadioButton
    Friend WithEvents lblMaterialMDB_Path As System.Windows.Forms.Label
    Friend WithEvents txtMaterialMDB_Path As System.Windows.Forms.TextBox
    Friend WithEvents lblSQLite_Path As System.Windows.Forms.Label
    Friend WithEvents txtSQLite_Path As System.Windows.Forms.TextBox
    Friend WithEvents lblTransferUser As System.Windows.Forms.Label
    Friend WithEvents txtTransferUser As System.Windows.Forms.TextBox
    Friend WithEvents lblTransferPW As System.Windows.Forms.Label
    Friend WithEvents txtTransferPW As System.Windows.Forms.TextBox
    Friend WithEvents btnExport As System.Windows.Forms.Button
    Friend WithEvents btnUpload As System.Windows.Forms.Button
    Friend WithEvents lblStatus As System.Windows.Forms.Label
End Class
