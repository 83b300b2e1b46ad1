<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHauptform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHauptform))
        Me.cmdBPFirmenname = New System.Windows.Forms.Button()
        Me.lblBPFirmenname = New System.Windows.Forms.Label()
        Me.lblBPMandant = New System.Windows.Forms.Label()
        Me.lblBPKennwort = New System.Windows.Forms.Label()
        Me.lblBPBenutzer = New System.Windows.Forms.Label()
        Me.txtBPFirmenname = New System.Windows.Forms.TextBox()
        Me.txtBPMandant = New System.Windows.Forms.TextBox()
        Me.txtBPKennwort = New System.Windows.Forms.TextBox()
        Me.txtBPAnmeldename = New System.Windows.Forms.TextBox()
        Me.cmdBPTest = New System.Windows.Forms.Button()
        Me.lblSMTPEmpfaenger = New System.Windows.Forms.Label()
        Me.lblSMTPAbsender = New System.Windows.Forms.Label()
        Me.lblSMTPPort = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSMTPAuthUserName = New System.Windows.Forms.Label()
        Me.lblSMTPServer = New System.Windows.Forms.Label()
        Me.cmdSMTPTest = New System.Windows.Forms.Button()
        Me.chkEmailNotice_Hard_Error = New System.Windows.Forms.CheckBox()
        Me.txtSMTPEmpfaenger = New System.Windows.Forms.TextBox()
        Me.txtSMTPAbsender = New System.Windows.Forms.TextBox()
        Me.txtSMTPPort = New System.Windows.Forms.TextBox()
        Me.txtSMTPAuthPassword = New System.Windows.Forms.TextBox()
        Me.txtSMTPAuthUserName = New System.Windows.Forms.TextBox()
        Me.txtSMTPServer = New System.Windows.Forms.TextBox()
        Me.cmdOrdnerArchiv = New System.Windows.Forms.Button()
        Me.cmdOrdnerAZ = New System.Windows.Forms.Button()
        Me.txtOrdnerArchiv = New System.Windows.Forms.TextBox()
        Me.txtOrdnerAZ = New System.Windows.Forms.TextBox()
        Me.lblOrdnerArchiv = New System.Windows.Forms.Label()
        Me.lblOrdnerAZ = New System.Windows.Forms.Label()
        Me.ComboHausbank = New System.Windows.Forms.ComboBox()
        Me.TCBasis = New System.Windows.Forms.TabControl()
        Me.TPBP = New System.Windows.Forms.TabPage()
        Me.TPMail = New System.Windows.Forms.TabPage()
        Me.TPAllgemein = New System.Windows.Forms.TabPage()
        Me.chkOpenProtokollordner = New System.Windows.Forms.CheckBox()
        Me.TPLizenz = New System.Windows.Forms.TabPage()
        Me.cmdLizenzordner = New System.Windows.Forms.Button()
        Me.TCAmazon = New System.Windows.Forms.TabControl()
        Me.TPAZDateiordner = New System.Windows.Forms.TabPage()
        Me.cmdOrdnerArchivOpen = New System.Windows.Forms.Button()
        Me.cmdOrdnerAZOpen = New System.Windows.Forms.Button()
        Me.TPHausbank = New System.Windows.Forms.TabPage()
        Me.lblHausbank = New System.Windows.Forms.Label()
        Me.TPBuchungstypen = New System.Windows.Forms.TabPage()
        Me.cmdAZBuchungstypen = New System.Windows.Forms.Button()
        Me.DGVBuchungstypen = New System.Windows.Forms.DataGridView()
        Me.Buchungstyp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Buchungskonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Beschreibung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PBarFortschritt = New System.Windows.Forms.ProgressBar()
        Me.StatusLeiste = New System.Windows.Forms.StatusStrip()
        Me.StatusLeiste_Version = New System.Windows.Forms.ToolStripStatusLabel()
        Me.cmdAnleitung = New System.Windows.Forms.Button()
        Me.PBoxTitel = New System.Windows.Forms.PictureBox()
        Me.cmdProtokollordnerÖffnen = New System.Windows.Forms.Button()
        Me.cmdUpdateCheck = New System.Windows.Forms.Button()
        Me.cmdInfo = New System.Windows.Forms.Button()
        Me.lblLizenzinfo = New System.Windows.Forms.Label()
        Me.TCBasis.SuspendLayout
        Me.TPBP.SuspendLayout
        Me.TPMail.SuspendLayout
        Me.TPAllgemein.SuspendLayout
        Me.TPLizenz.SuspendLayout
        Me.TCAmazon.SuspendLayout
        Me.TPAZDateiordner.SuspendLayout
        Me.TPHausbank.SuspendLayout
        Me.TPBuchungstypen.SuspendLayout
        CType(Me.DGVBuchungstypen,System.ComponentModel.ISupportInitialize).BeginInit
        Me.StatusLeiste.SuspendLayout
        CType(Me.PBoxTitel,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'cmdBPFirmenname
        '
        Me.cmdBPFirmenname.Location = New System.Drawing.Point(308, 90)
        Me.cmdBPFirmenname.Name = "cmdBPFirmenname"
        Me.cmdBPFirmenname.Size = New System.Drawing.Size(32, 20)
        Me.cmdBPFirmenname.TabIndex = 13
        Me.cmdBPFirmenname.Text = "..."
        Me.cmdBPFirmenname.UseVisualStyleBackColor = true
        '
        'lblBPFirmenname
        '
        Me.lblBPFirmenname.AutoSize = true
        Me.lblBPFirmenname.Location = New System.Drawing.Point(18, 93)
        Me.lblBPFirmenname.Name = "lblBPFirmenname"
        Me.lblBPFirmenname.Size = New System.Drawing.Size(64, 13)
        Me.lblBPFirmenname.TabIndex = 16
        Me.lblBPFirmenname.Text = "Firmenname"
        Me.lblBPFirmenname.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBPMandant
        '
        Me.lblBPMandant.AutoSize = true
        Me.lblBPMandant.Location = New System.Drawing.Point(33, 67)
        Me.lblBPMandant.Name = "lblBPMandant"
        Me.lblBPMandant.Size = New System.Drawing.Size(49, 13)
        Me.lblBPMandant.TabIndex = 15
        Me.lblBPMandant.Text = "Mandant"
        Me.lblBPMandant.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBPKennwort
        '
        Me.lblBPKennwort.AutoSize = true
        Me.lblBPKennwort.Location = New System.Drawing.Point(30, 41)
        Me.lblBPKennwort.Name = "lblBPKennwort"
        Me.lblBPKennwort.Size = New System.Drawing.Size(52, 13)
        Me.lblBPKennwort.TabIndex = 14
        Me.lblBPKennwort.Text = "Kennwort"
        Me.lblBPKennwort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBPBenutzer
        '
        Me.lblBPBenutzer.AutoSize = true
        Me.lblBPBenutzer.Location = New System.Drawing.Point(33, 15)
        Me.lblBPBenutzer.Name = "lblBPBenutzer"
        Me.lblBPBenutzer.Size = New System.Drawing.Size(49, 13)
        Me.lblBPBenutzer.TabIndex = 12
        Me.lblBPBenutzer.Text = "Benutzer"
        Me.lblBPBenutzer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBPFirmenname
        '
        Me.txtBPFirmenname.Enabled = false
        Me.txtBPFirmenname.Location = New System.Drawing.Point(88, 90)
        Me.txtBPFirmenname.Name = "txtBPFirmenname"
        Me.txtBPFirmenname.Size = New System.Drawing.Size(214, 20)
        Me.txtBPFirmenname.TabIndex = 11
        '
        'txtBPMandant
        '
        Me.txtBPMandant.Location = New System.Drawing.Point(88, 64)
        Me.txtBPMandant.Name = "txtBPMandant"
        Me.txtBPMandant.Size = New System.Drawing.Size(252, 20)
        Me.txtBPMandant.TabIndex = 10
        '
        'txtBPKennwort
        '
        Me.txtBPKennwort.Location = New System.Drawing.Point(88, 38)
        Me.txtBPKennwort.Name = "txtBPKennwort"
        Me.txtBPKennwort.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtBPKennwort.Size = New System.Drawing.Size(252, 20)
        Me.txtBPKennwort.TabIndex = 9
        '
        'txtBPAnmeldename
        '
        Me.txtBPAnmeldename.Location = New System.Drawing.Point(88, 12)
        Me.txtBPAnmeldename.Name = "txtBPAnmeldename"
        Me.txtBPAnmeldename.Size = New System.Drawing.Size(252, 20)
        Me.txtBPAnmeldename.TabIndex = 8
        '
        'cmdBPTest
        '
        Me.cmdBPTest.Location = New System.Drawing.Point(347, 64)
        Me.cmdBPTest.Name = "cmdBPTest"
        Me.cmdBPTest.Size = New System.Drawing.Size(50, 46)
        Me.cmdBPTest.TabIndex = 17
        Me.cmdBPTest.Text = "TEST"
        Me.cmdBPTest.UseVisualStyleBackColor = true
        '
        'lblSMTPEmpfaenger
        '
        Me.lblSMTPEmpfaenger.AutoSize = true
        Me.lblSMTPEmpfaenger.Location = New System.Drawing.Point(57, 145)
        Me.lblSMTPEmpfaenger.Name = "lblSMTPEmpfaenger"
        Me.lblSMTPEmpfaenger.Size = New System.Drawing.Size(58, 13)
        Me.lblSMTPEmpfaenger.TabIndex = 24
        Me.lblSMTPEmpfaenger.Text = "Empfänger"
        '
        'lblSMTPAbsender
        '
        Me.lblSMTPAbsender.AutoSize = true
        Me.lblSMTPAbsender.Location = New System.Drawing.Point(62, 121)
        Me.lblSMTPAbsender.Name = "lblSMTPAbsender"
        Me.lblSMTPAbsender.Size = New System.Drawing.Size(52, 13)
        Me.lblSMTPAbsender.TabIndex = 23
        Me.lblSMTPAbsender.Text = "Absender"
        '
        'lblSMTPPort
        '
        Me.lblSMTPPort.AutoSize = true
        Me.lblSMTPPort.Location = New System.Drawing.Point(88, 93)
        Me.lblSMTPPort.Name = "lblSMTPPort"
        Me.lblSMTPPort.Size = New System.Drawing.Size(26, 13)
        Me.lblSMTPPort.TabIndex = 22
        Me.lblSMTPPort.Text = "Port"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(68, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Kenwort"
        '
        'lblSMTPAuthUserName
        '
        Me.lblSMTPAuthUserName.AutoSize = true
        Me.lblSMTPAuthUserName.Location = New System.Drawing.Point(14, 41)
        Me.lblSMTPAuthUserName.Name = "lblSMTPAuthUserName"
        Me.lblSMTPAuthUserName.Size = New System.Drawing.Size(100, 13)
        Me.lblSMTPAuthUserName.TabIndex = 20
        Me.lblSMTPAuthUserName.Text = "Auth. Benuzername"
        '
        'lblSMTPServer
        '
        Me.lblSMTPServer.AutoSize = true
        Me.lblSMTPServer.Location = New System.Drawing.Point(50, 15)
        Me.lblSMTPServer.Name = "lblSMTPServer"
        Me.lblSMTPServer.Size = New System.Drawing.Size(64, 13)
        Me.lblSMTPServer.TabIndex = 19
        Me.lblSMTPServer.Text = "Servername"
        '
        'cmdSMTPTest
        '
        Me.cmdSMTPTest.Location = New System.Drawing.Point(347, 116)
        Me.cmdSMTPTest.Name = "cmdSMTPTest"
        Me.cmdSMTPTest.Size = New System.Drawing.Size(50, 46)
        Me.cmdSMTPTest.TabIndex = 18
        Me.cmdSMTPTest.Text = "TEST"
        Me.cmdSMTPTest.UseVisualStyleBackColor = true
        '
        'chkEmailNotice_Hard_Error
        '
        Me.chkEmailNotice_Hard_Error.AutoSize = true
        Me.chkEmailNotice_Hard_Error.Location = New System.Drawing.Point(119, 168)
        Me.chkEmailNotice_Hard_Error.Name = "chkEmailNotice_Hard_Error"
        Me.chkEmailNotice_Hard_Error.Size = New System.Drawing.Size(187, 17)
        Me.chkEmailNotice_Hard_Error.TabIndex = 6
        Me.chkEmailNotice_Hard_Error.Text = "Mail bei Ausnahmefehler schicken"
        Me.chkEmailNotice_Hard_Error.UseVisualStyleBackColor = true
        '
        'txtSMTPEmpfaenger
        '
        Me.txtSMTPEmpfaenger.Location = New System.Drawing.Point(121, 142)
        Me.txtSMTPEmpfaenger.Name = "txtSMTPEmpfaenger"
        Me.txtSMTPEmpfaenger.Size = New System.Drawing.Size(220, 20)
        Me.txtSMTPEmpfaenger.TabIndex = 5
        '
        'txtSMTPAbsender
        '
        Me.txtSMTPAbsender.Location = New System.Drawing.Point(120, 116)
        Me.txtSMTPAbsender.Name = "txtSMTPAbsender"
        Me.txtSMTPAbsender.Size = New System.Drawing.Size(221, 20)
        Me.txtSMTPAbsender.TabIndex = 4
        '
        'txtSMTPPort
        '
        Me.txtSMTPPort.Location = New System.Drawing.Point(120, 90)
        Me.txtSMTPPort.Name = "txtSMTPPort"
        Me.txtSMTPPort.Size = New System.Drawing.Size(64, 20)
        Me.txtSMTPPort.TabIndex = 3
        '
        'txtSMTPAuthPassword
        '
        Me.txtSMTPAuthPassword.Location = New System.Drawing.Point(120, 64)
        Me.txtSMTPAuthPassword.Name = "txtSMTPAuthPassword"
        Me.txtSMTPAuthPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSMTPAuthPassword.Size = New System.Drawing.Size(221, 20)
        Me.txtSMTPAuthPassword.TabIndex = 2
        '
        'txtSMTPAuthUserName
        '
        Me.txtSMTPAuthUserName.Location = New System.Drawing.Point(120, 38)
        Me.txtSMTPAuthUserName.Name = "txtSMTPAuthUserName"
        Me.txtSMTPAuthUserName.Size = New System.Drawing.Size(221, 20)
        Me.txtSMTPAuthUserName.TabIndex = 1
        '
        'txtSMTPServer
        '
        Me.txtSMTPServer.Location = New System.Drawing.Point(120, 12)
        Me.txtSMTPServer.Name = "txtSMTPServer"
        Me.txtSMTPServer.Size = New System.Drawing.Size(221, 20)
        Me.txtSMTPServer.TabIndex = 0
        '
        'cmdOrdnerArchiv
        '
        Me.cmdOrdnerArchiv.Location = New System.Drawing.Point(336, 69)
        Me.cmdOrdnerArchiv.Name = "cmdOrdnerArchiv"
        Me.cmdOrdnerArchiv.Size = New System.Drawing.Size(32, 20)
        Me.cmdOrdnerArchiv.TabIndex = 5
        Me.cmdOrdnerArchiv.Text = "..."
        Me.cmdOrdnerArchiv.UseVisualStyleBackColor = true
        '
        'cmdOrdnerAZ
        '
        Me.cmdOrdnerAZ.Location = New System.Drawing.Point(336, 29)
        Me.cmdOrdnerAZ.Name = "cmdOrdnerAZ"
        Me.cmdOrdnerAZ.Size = New System.Drawing.Size(32, 20)
        Me.cmdOrdnerAZ.TabIndex = 4
        Me.cmdOrdnerAZ.Text = "..."
        Me.cmdOrdnerAZ.UseVisualStyleBackColor = true
        '
        'txtOrdnerArchiv
        '
        Me.txtOrdnerArchiv.Location = New System.Drawing.Point(9, 69)
        Me.txtOrdnerArchiv.Name = "txtOrdnerArchiv"
        Me.txtOrdnerArchiv.Size = New System.Drawing.Size(321, 20)
        Me.txtOrdnerArchiv.TabIndex = 3
        '
        'txtOrdnerAZ
        '
        Me.txtOrdnerAZ.Location = New System.Drawing.Point(9, 28)
        Me.txtOrdnerAZ.Name = "txtOrdnerAZ"
        Me.txtOrdnerAZ.Size = New System.Drawing.Size(321, 20)
        Me.txtOrdnerAZ.TabIndex = 2
        '
        'lblOrdnerArchiv
        '
        Me.lblOrdnerArchiv.AutoSize = true
        Me.lblOrdnerArchiv.Location = New System.Drawing.Point(6, 51)
        Me.lblOrdnerArchiv.Name = "lblOrdnerArchiv"
        Me.lblOrdnerArchiv.Size = New System.Drawing.Size(67, 13)
        Me.lblOrdnerArchiv.TabIndex = 1
        Me.lblOrdnerArchiv.Text = "Archivordner"
        '
        'lblOrdnerAZ
        '
        Me.lblOrdnerAZ.AutoSize = true
        Me.lblOrdnerAZ.Location = New System.Drawing.Point(6, 12)
        Me.lblOrdnerAZ.Name = "lblOrdnerAZ"
        Me.lblOrdnerAZ.Size = New System.Drawing.Size(128, 13)
        Me.lblOrdnerAZ.TabIndex = 0
        Me.lblOrdnerAZ.Text = "Amazon - Eingangsordner"
        '
        'ComboHausbank
        '
        Me.ComboHausbank.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboHausbank.Enabled = false
        Me.ComboHausbank.FormattingEnabled = true
        Me.ComboHausbank.Location = New System.Drawing.Point(9, 28)
        Me.ComboHausbank.Name = "ComboHausbank"
        Me.ComboHausbank.Size = New System.Drawing.Size(378, 21)
        Me.ComboHausbank.Sorted = true
        Me.ComboHausbank.TabIndex = 0
        '
        'TCBasis
        '
        Me.TCBasis.Controls.Add(Me.TPBP)
        Me.TCBasis.Controls.Add(Me.TPMail)
        Me.TCBasis.Controls.Add(Me.TPAllgemein)
        Me.TCBasis.Controls.Add(Me.TPLizenz)
        Me.TCBasis.Location = New System.Drawing.Point(12, 12)
        Me.TCBasis.Name = "TCBasis"
        Me.TCBasis.SelectedIndex = 0
        Me.TCBasis.Size = New System.Drawing.Size(420, 220)
        Me.TCBasis.TabIndex = 23
        '
        'TPBP
        '
        Me.TPBP.BackColor = System.Drawing.Color.LightGray
        Me.TPBP.Controls.Add(Me.cmdBPTest)
        Me.TPBP.Controls.Add(Me.txtBPMandant)
        Me.TPBP.Controls.Add(Me.txtBPFirmenname)
        Me.TPBP.Controls.Add(Me.lblBPBenutzer)
        Me.TPBP.Controls.Add(Me.cmdBPFirmenname)
        Me.TPBP.Controls.Add(Me.lblBPKennwort)
        Me.TPBP.Controls.Add(Me.txtBPAnmeldename)
        Me.TPBP.Controls.Add(Me.lblBPMandant)
        Me.TPBP.Controls.Add(Me.lblBPFirmenname)
        Me.TPBP.Controls.Add(Me.txtBPKennwort)
        Me.TPBP.Location = New System.Drawing.Point(4, 22)
        Me.TPBP.Name = "TPBP"
        Me.TPBP.Padding = New System.Windows.Forms.Padding(3)
        Me.TPBP.Size = New System.Drawing.Size(412, 194)
        Me.TPBP.TabIndex = 0
        Me.TPBP.Text = "büro+ Anmeldedaten"
        '
        'TPMail
        '
        Me.TPMail.BackColor = System.Drawing.Color.LightGray
        Me.TPMail.Controls.Add(Me.lblSMTPEmpfaenger)
        Me.TPMail.Controls.Add(Me.txtSMTPServer)
        Me.TPMail.Controls.Add(Me.lblSMTPAbsender)
        Me.TPMail.Controls.Add(Me.txtSMTPAuthUserName)
        Me.TPMail.Controls.Add(Me.lblSMTPPort)
        Me.TPMail.Controls.Add(Me.txtSMTPAuthPassword)
        Me.TPMail.Controls.Add(Me.Label3)
        Me.TPMail.Controls.Add(Me.txtSMTPPort)
        Me.TPMail.Controls.Add(Me.lblSMTPAuthUserName)
        Me.TPMail.Controls.Add(Me.txtSMTPAbsender)
        Me.TPMail.Controls.Add(Me.lblSMTPServer)
        Me.TPMail.Controls.Add(Me.txtSMTPEmpfaenger)
        Me.TPMail.Controls.Add(Me.cmdSMTPTest)
        Me.TPMail.Controls.Add(Me.chkEmailNotice_Hard_Error)
        Me.TPMail.Location = New System.Drawing.Point(4, 22)
        Me.TPMail.Name = "TPMail"
        Me.TPMail.Padding = New System.Windows.Forms.Padding(3)
        Me.TPMail.Size = New System.Drawing.Size(412, 194)
        Me.TPMail.TabIndex = 1
        Me.TPMail.Text = "Mailversand"
        '
        'TPAllgemein
        '
        Me.TPAllgemein.BackColor = System.Drawing.Color.LightGray
        Me.TPAllgemein.Controls.Add(Me.chkOpenProtokollordner)
        Me.TPAllgemein.Location = New System.Drawing.Point(4, 22)
        Me.TPAllgemein.Name = "TPAllgemein"
        Me.TPAllgemein.Padding = New System.Windows.Forms.Padding(3)
        Me.TPAllgemein.Size = New System.Drawing.Size(412, 194)
        Me.TPAllgemein.TabIndex = 2
        Me.TPAllgemein.Text = "Allgemein"
        '
        'chkOpenProtokollordner
        '
        Me.chkOpenProtokollordner.AutoSize = true
        Me.chkOpenProtokollordner.Location = New System.Drawing.Point(9, 6)
        Me.chkOpenProtokollordner.Name = "chkOpenProtokollordner"
        Me.chkOpenProtokollordner.Size = New System.Drawing.Size(235, 17)
        Me.chkOpenProtokollordner.TabIndex = 0
        Me.chkOpenProtokollordner.Text = "Protokollordner nach der Abarbeitung öffnen"
        Me.chkOpenProtokollordner.UseVisualStyleBackColor = true
        '
        'TPLizenz
        '
        Me.TPLizenz.BackColor = System.Drawing.Color.LightGray
        Me.TPLizenz.Controls.Add(Me.lblLizenzinfo)
        Me.TPLizenz.Controls.Add(Me.cmdLizenzordner)
        Me.TPLizenz.Location = New System.Drawing.Point(4, 22)
        Me.TPLizenz.Name = "TPLizenz"
        Me.TPLizenz.Padding = New System.Windows.Forms.Padding(3)
        Me.TPLizenz.Size = New System.Drawing.Size(412, 194)
        Me.TPLizenz.TabIndex = 3
        Me.TPLizenz.Text = "Lizenz"
        '
        'cmdLizenzordner
        '
        Me.cmdLizenzordner.Image = My.Resources.Resources.NEUbookmark
        Me.cmdLizenzordner.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdLizenzordner.Location = New System.Drawing.Point(9, 146)
        Me.cmdLizenzordner.Name = "cmdLizenzordner"
        Me.cmdLizenzordner.Size = New System.Drawing.Size(137, 27)
        Me.cmdLizenzordner.TabIndex = 2
        Me.cmdLizenzordner.Text = "Lizenzordner öffnen"
        Me.cmdLizenzordner.UseVisualStyleBackColor = true
        '
        'TCAmazon
        '
        Me.TCAmazon.Controls.Add(Me.TPAZDateiordner)
        Me.TCAmazon.Controls.Add(Me.TPHausbank)
        Me.TCAmazon.Controls.Add(Me.TPBuchungstypen)
        Me.TCAmazon.Location = New System.Drawing.Point(12, 238)
        Me.TCAmazon.Name = "TCAmazon"
        Me.TCAmazon.SelectedIndex = 0
        Me.TCAmazon.Size = New System.Drawing.Size(420, 260)
        Me.TCAmazon.TabIndex = 24
        '
        'TPAZDateiordner
        '
        Me.TPAZDateiordner.BackColor = System.Drawing.Color.LightGray
        Me.TPAZDateiordner.Controls.Add(Me.cmdOrdnerArchivOpen)
        Me.TPAZDateiordner.Controls.Add(Me.lblOrdnerAZ)
        Me.TPAZDateiordner.Controls.Add(Me.cmdOrdnerAZOpen)
        Me.TPAZDateiordner.Controls.Add(Me.lblOrdnerArchiv)
        Me.TPAZDateiordner.Controls.Add(Me.cmdOrdnerArchiv)
        Me.TPAZDateiordner.Controls.Add(Me.txtOrdnerAZ)
        Me.TPAZDateiordner.Controls.Add(Me.cmdOrdnerAZ)
        Me.TPAZDateiordner.Controls.Add(Me.txtOrdnerArchiv)
        Me.TPAZDateiordner.Location = New System.Drawing.Point(4, 22)
        Me.TPAZDateiordner.Name = "TPAZDateiordner"
        Me.TPAZDateiordner.Padding = New System.Windows.Forms.Padding(3)
        Me.TPAZDateiordner.Size = New System.Drawing.Size(412, 234)
        Me.TPAZDateiordner.TabIndex = 0
        Me.TPAZDateiordner.Text = "Dateiordner"
        '
        'cmdOrdnerArchivOpen
        '
        Me.cmdOrdnerArchivOpen.Image = My.Resources.Resources.openHS
        Me.cmdOrdnerArchivOpen.Location = New System.Drawing.Point(374, 69)
        Me.cmdOrdnerArchivOpen.Name = "cmdOrdnerArchivOpen"
        Me.cmdOrdnerArchivOpen.Size = New System.Drawing.Size(32, 20)
        Me.cmdOrdnerArchivOpen.TabIndex = 7
        Me.cmdOrdnerArchivOpen.UseVisualStyleBackColor = true
        '
        'cmdOrdnerAZOpen
        '
        Me.cmdOrdnerAZOpen.Image = My.Resources.Resources.openHS
        Me.cmdOrdnerAZOpen.Location = New System.Drawing.Point(374, 28)
        Me.cmdOrdnerAZOpen.Name = "cmdOrdnerAZOpen"
        Me.cmdOrdnerAZOpen.Size = New System.Drawing.Size(32, 20)
        Me.cmdOrdnerAZOpen.TabIndex = 6
        Me.cmdOrdnerAZOpen.UseVisualStyleBackColor = true
        '
        'TPHausbank
        '
        Me.TPHausbank.BackColor = System.Drawing.Color.LightGray
        Me.TPHausbank.Controls.Add(Me.lblHausbank)
        Me.TPHausbank.Controls.Add(Me.ComboHausbank)
        Me.TPHausbank.Location = New System.Drawing.Point(4, 22)
        Me.TPHausbank.Name = "TPHausbank"
        Me.TPHausbank.Padding = New System.Windows.Forms.Padding(3)
        Me.TPHausbank.Size = New System.Drawing.Size(412, 234)
        Me.TPHausbank.TabIndex = 1
        Me.TPHausbank.Text = "Hausbank"
        '
        'lblHausbank
        '
        Me.lblHausbank.AutoSize = true
        Me.lblHausbank.Location = New System.Drawing.Point(6, 12)
        Me.lblHausbank.Name = "lblHausbank"
        Me.lblHausbank.Size = New System.Drawing.Size(381, 13)
        Me.lblHausbank.TabIndex = 1
        Me.lblHausbank.Text = "Hausbank - Einstellung erst möglich, wenn die büro+ Verbindung getestet wude"
        '
        'TPBuchungstypen
        '
        Me.TPBuchungstypen.BackColor = System.Drawing.Color.LightGray
        Me.TPBuchungstypen.Controls.Add(Me.cmdAZBuchungstypen)
        Me.TPBuchungstypen.Controls.Add(Me.DGVBuchungstypen)
        Me.TPBuchungstypen.Location = New System.Drawing.Point(4, 22)
        Me.TPBuchungstypen.Name = "TPBuchungstypen"
        Me.TPBuchungstypen.Padding = New System.Windows.Forms.Padding(3)
        Me.TPBuchungstypen.Size = New System.Drawing.Size(412, 234)
        Me.TPBuchungstypen.TabIndex = 2
        Me.TPBuchungstypen.Text = "Buchungstypen"
        '
        'cmdAZBuchungstypen
        '
        Me.cmdAZBuchungstypen.Image = CType(resources.GetObject("cmdAZBuchungstypen.Image"),System.Drawing.Image)
        Me.cmdAZBuchungstypen.Location = New System.Drawing.Point(374, 6)
        Me.cmdAZBuchungstypen.Name = "cmdAZBuchungstypen"
        Me.cmdAZBuchungstypen.Size = New System.Drawing.Size(32, 29)
        Me.cmdAZBuchungstypen.TabIndex = 14
        Me.cmdAZBuchungstypen.UseVisualStyleBackColor = true
        '
        'DGVBuchungstypen
        '
        Me.DGVBuchungstypen.AllowUserToAddRows = false
        Me.DGVBuchungstypen.AllowUserToDeleteRows = false
        Me.DGVBuchungstypen.AllowUserToResizeRows = false
        Me.DGVBuchungstypen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGVBuchungstypen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGVBuchungstypen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Buchungstyp, Me.Buchungskonto, Me.Beschreibung})
        Me.DGVBuchungstypen.Location = New System.Drawing.Point(6, 37)
        Me.DGVBuchungstypen.MultiSelect = false
        Me.DGVBuchungstypen.Name = "DGVBuchungstypen"
        Me.DGVBuchungstypen.RowHeadersVisible = false
        Me.DGVBuchungstypen.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DGVBuchungstypen.Size = New System.Drawing.Size(400, 191)
        Me.DGVBuchungstypen.TabIndex = 0
        '
        'Buchungstyp
        '
        Me.Buchungstyp.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Buchungstyp.Frozen = true
        Me.Buchungstyp.HeaderText = "Buchungstyp"
        Me.Buchungstyp.Name = "Buchungstyp"
        Me.Buchungstyp.Width = 94
        '
        'Buchungskonto
        '
        Me.Buchungskonto.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Buchungskonto.Frozen = true
        Me.Buchungskonto.HeaderText = "Buchungskonto"
        Me.Buchungskonto.Name = "Buchungskonto"
        Me.Buchungskonto.Width = 107
        '
        'Beschreibung
        '
        Me.Beschreibung.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Beschreibung.Frozen = true
        Me.Beschreibung.HeaderText = "Beschreibung"
        Me.Beschreibung.Name = "Beschreibung"
        Me.Beschreibung.Width = 97
        '
        'PBarFortschritt
        '
        Me.PBarFortschritt.Location = New System.Drawing.Point(438, 335)
        Me.PBarFortschritt.Name = "PBarFortschritt"
        Me.PBarFortschritt.Size = New System.Drawing.Size(100, 17)
        Me.PBarFortschritt.TabIndex = 26
        Me.PBarFortschritt.Visible = false
        '
        'StatusLeiste
        '
        Me.StatusLeiste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLeiste_Version})
        Me.StatusLeiste.Location = New System.Drawing.Point(0, 501)
        Me.StatusLeiste.Name = "StatusLeiste"
        Me.StatusLeiste.Size = New System.Drawing.Size(559, 22)
        Me.StatusLeiste.TabIndex = 27
        Me.StatusLeiste.Text = "StatusStrip1"
        '
        'StatusLeiste_Version
        '
        Me.StatusLeiste_Version.Name = "StatusLeiste_Version"
        Me.StatusLeiste_Version.Size = New System.Drawing.Size(105, 17)
        Me.StatusLeiste_Version.Text = "Programmversion:"
        '
        'cmdAnleitung
        '
        Me.cmdAnleitung.Image = My.Resources.Resources.AdobePDF30
        Me.cmdAnleitung.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAnleitung.Location = New System.Drawing.Point(438, 222)
        Me.cmdAnleitung.Name = "cmdAnleitung"
        Me.cmdAnleitung.Size = New System.Drawing.Size(100, 46)
        Me.cmdAnleitung.TabIndex = 28
        Me.cmdAnleitung.Text = "&Anleitung"
        Me.cmdAnleitung.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAnleitung.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAnleitung.UseVisualStyleBackColor = true
        '
        'PBoxTitel
        '
        Me.PBoxTitel.Image = My.Resources.Resources.ValteNor_Logo_im_Programm
        Me.PBoxTitel.Location = New System.Drawing.Point(438, 12)
        Me.PBoxTitel.Name = "PBoxTitel"
        Me.PBoxTitel.Size = New System.Drawing.Size(100, 100)
        Me.PBoxTitel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PBoxTitel.TabIndex = 25
        Me.PBoxTitel.TabStop = false
        '
        'cmdProtokollordnerÖffnen
        '
        Me.cmdProtokollordnerÖffnen.Image = My.Resources.Resources.folder_star
        Me.cmdProtokollordnerÖffnen.Location = New System.Drawing.Point(438, 274)
        Me.cmdProtokollordnerÖffnen.Name = "cmdProtokollordnerÖffnen"
        Me.cmdProtokollordnerÖffnen.Size = New System.Drawing.Size(100, 26)
        Me.cmdProtokollordnerÖffnen.TabIndex = 18
        Me.cmdProtokollordnerÖffnen.Text = "&Protokoll"
        Me.cmdProtokollordnerÖffnen.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdProtokollordnerÖffnen.UseVisualStyleBackColor = true
        '
        'cmdUpdateCheck
        '
        Me.cmdUpdateCheck.Image = My.Resources.Resources.reload
        Me.cmdUpdateCheck.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdUpdateCheck.Location = New System.Drawing.Point(438, 170)
        Me.cmdUpdateCheck.Name = "cmdUpdateCheck"
        Me.cmdUpdateCheck.Size = New System.Drawing.Size(100, 46)
        Me.cmdUpdateCheck.TabIndex = 22
        Me.cmdUpdateCheck.Text = "auf &Updates prüfen"
        Me.cmdUpdateCheck.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdUpdateCheck.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdUpdateCheck.UseVisualStyleBackColor = true
        '
        'cmdInfo
        '
        Me.cmdInfo.Image = My.Resources.Resources.Info30
        Me.cmdInfo.Location = New System.Drawing.Point(438, 118)
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Size = New System.Drawing.Size(100, 46)
        Me.cmdInfo.TabIndex = 21
        Me.cmdInfo.Text = "&Info"
        Me.cmdInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdInfo.UseVisualStyleBackColor = true
        '
        'lblLizenzinfo
        '
        Me.lblLizenzinfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblLizenzinfo.Location = New System.Drawing.Point(6, 12)
        Me.lblLizenzinfo.Name = "lblLizenzinfo"
        Me.lblLizenzinfo.Size = New System.Drawing.Size(400, 131)
        Me.lblLizenzinfo.TabIndex = 3
        Me.lblLizenzinfo.Text = "Lizenzinfo"
        '
        'frmHauptform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 523)
        Me.Controls.Add(Me.cmdAnleitung)
        Me.Controls.Add(Me.StatusLeiste)
        Me.Controls.Add(Me.PBarFortschritt)
        Me.Controls.Add(Me.PBoxTitel)
        Me.Controls.Add(Me.TCAmazon)
        Me.Controls.Add(Me.cmdProtokollordnerÖffnen)
        Me.Controls.Add(Me.TCBasis)
        Me.Controls.Add(Me.cmdUpdateCheck)
        Me.Controls.Add(Me.cmdInfo)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "frmHauptform"
        Me.Text = "CS Amazon Admin Tool"
        Me.TCBasis.ResumeLayout(false)
        Me.TPBP.ResumeLayout(false)
        Me.TPBP.PerformLayout
        Me.TPMail.ResumeLayout(false)
        Me.TPMail.PerformLayout
        Me.TPAllgemein.ResumeLayout(false)
        Me.TPAllgemein.PerformLayout
        Me.TPLizenz.ResumeLayout(false)
        Me.TCAmazon.ResumeLayout(false)
        Me.TPAZDateiordner.ResumeLayout(false)
        Me.TPAZDateiordner.PerformLayout
        Me.TPHausbank.ResumeLayout(false)
        Me.TPHausbank.PerformLayout
        Me.TPBuchungstypen.ResumeLayout(false)
        CType(Me.DGVBuchungstypen,System.ComponentModel.ISupportInitialize).EndInit
        Me.StatusLeiste.ResumeLayout(false)
        Me.StatusLeiste.PerformLayout
        CType(Me.PBoxTitel,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents cmdBPFirmenname As System.Windows.Forms.Button
    Friend WithEvents lblBPFirmenname As System.Windows.Forms.Label
    Friend WithEvents lblBPMandant As System.Windows.Forms.Label
    Friend WithEvents lblBPKennwort As System.Windows.Forms.Label
    Friend WithEvents lblBPBenutzer As System.Windows.Forms.Label
    Friend WithEvents txtBPFirmenname As System.Windows.Forms.TextBox
    Friend WithEvents txtBPMandant As System.Windows.Forms.TextBox
    Friend WithEvents txtBPKennwort As System.Windows.Forms.TextBox
    Friend WithEvents txtBPAnmeldename As System.Windows.Forms.TextBox
    Friend WithEvents cmdBPTest As System.Windows.Forms.Button
    Friend WithEvents cmdProtokollordnerÖffnen As System.Windows.Forms.Button
    Friend WithEvents txtSMTPPort As System.Windows.Forms.TextBox
    Friend WithEvents txtSMTPAuthPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtSMTPAuthUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtSMTPServer As System.Windows.Forms.TextBox
    Friend WithEvents lblSMTPEmpfaenger As System.Windows.Forms.Label
    Friend WithEvents lblSMTPAbsender As System.Windows.Forms.Label
    Friend WithEvents lblSMTPPort As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSMTPAuthUserName As System.Windows.Forms.Label
    Friend WithEvents lblSMTPServer As System.Windows.Forms.Label
    Friend WithEvents cmdSMTPTest As System.Windows.Forms.Button
    Friend WithEvents chkEmailNotice_Hard_Error As System.Windows.Forms.CheckBox
    Friend WithEvents txtSMTPEmpfaenger As System.Windows.Forms.TextBox
    Friend WithEvents txtSMTPAbsender As System.Windows.Forms.TextBox
    Friend WithEvents lblOrdnerAZ As System.Windows.Forms.Label
    Friend WithEvents cmdOrdnerArchiv As System.Windows.Forms.Button
    Friend WithEvents cmdOrdnerAZ As System.Windows.Forms.Button
    Friend WithEvents txtOrdnerArchiv As System.Windows.Forms.TextBox
    Friend WithEvents txtOrdnerAZ As System.Windows.Forms.TextBox
    Friend WithEvents lblOrdnerArchiv As System.Windows.Forms.Label
    Friend WithEvents ComboHausbank As System.Windows.Forms.ComboBox
    Friend WithEvents cmdInfo As System.Windows.Forms.Button
    Friend WithEvents cmdUpdateCheck As System.Windows.Forms.Button
    Friend WithEvents cmdOrdnerAZOpen As System.Windows.Forms.Button
    Friend WithEvents cmdOrdnerArchivOpen As System.Windows.Forms.Button
    Friend WithEvents TCBasis As System.Windows.Forms.TabControl
    Friend WithEvents TPBP As System.Windows.Forms.TabPage
    Friend WithEvents TPMail As System.Windows.Forms.TabPage
    Friend WithEvents TCAmazon As System.Windows.Forms.TabControl
    Friend WithEvents TPAZDateiordner As System.Windows.Forms.TabPage
    Friend WithEvents TPHausbank As System.Windows.Forms.TabPage
    Friend WithEvents lblHausbank As System.Windows.Forms.Label
    Friend WithEvents TPBuchungstypen As System.Windows.Forms.TabPage
    Friend WithEvents DGVBuchungstypen As System.Windows.Forms.DataGridView
    Friend WithEvents cmdAZBuchungstypen As System.Windows.Forms.Button
    Friend WithEvents PBoxTitel As System.Windows.Forms.PictureBox
    Friend WithEvents PBarFortschritt As System.Windows.Forms.ProgressBar
    Friend WithEvents Buchungstyp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Buchungskonto As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Beschreibung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusLeiste As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLeiste_Version As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents cmdAnleitung As System.Windows.Forms.Button
    Friend WithEvents TPAllgemein As System.Windows.Forms.TabPage
    Friend WithEvents chkOpenProtokollordner As System.Windows.Forms.CheckBox
    Friend WithEvents TPLizenz As System.Windows.Forms.TabPage
    Friend WithEvents cmdLizenzordner As System.Windows.Forms.Button
    Friend WithEvents lblLizenzinfo As System.Windows.Forms.Label

End Class
