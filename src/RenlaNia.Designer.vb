<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RenlaNia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RenlaNia))
        Me.PanelMain = New System.Windows.Forms.Panel()
        Me.gbAssistance = New System.Windows.Forms.GroupBox()
        Me.cmbGuestCalledForAssistance = New System.Windows.Forms.ComboBox()
        Me.lblGuestCalledForAssistance = New System.Windows.Forms.Label()
        Me.gbComments = New System.Windows.Forms.GroupBox()
        Me.txtGuestComments = New System.Windows.Forms.RichTextBox()
        Me.txtHDEComments = New System.Windows.Forms.RichTextBox()
        Me.lblHDEComments = New System.Windows.Forms.Label()
        Me.lblGuestComments = New System.Windows.Forms.Label()
        Me.gbCourtesyCallDetails = New System.Windows.Forms.GroupBox()
        Me.txtCourtesyCallComments = New System.Windows.Forms.RichTextBox()
        Me.cmbCourtesyCallMadeBy = New System.Windows.Forms.ComboBox()
        Me.cmbCourtesyCallMade = New System.Windows.Forms.ComboBox()
        Me.lblCourtesyCallComments = New System.Windows.Forms.Label()
        Me.lblCourtesyCallMadeBy = New System.Windows.Forms.Label()
        Me.lblCourtesyCallMade = New System.Windows.Forms.Label()
        Me.gbUsageDetails = New System.Windows.Forms.GroupBox()
        Me.cmbUsedFromWiredWifi = New System.Windows.Forms.ComboBox()
        Me.cmbUsedFromBC = New System.Windows.Forms.ComboBox()
        Me.cmbUsedFrom = New System.Windows.Forms.ComboBox()
        Me.txtNoOfDevicesUsed = New System.Windows.Forms.TextBox()
        Me.lblNoOfDevicesUsed = New System.Windows.Forms.Label()
        Me.lblUsedFromWiredWifi = New System.Windows.Forms.Label()
        Me.lblUsedFromBC = New System.Windows.Forms.Label()
        Me.lblUsedFrom = New System.Windows.Forms.Label()
        Me.gbLoginDetails = New System.Windows.Forms.GroupBox()
        Me.txtPlansSelected = New System.Windows.Forms.RichTextBox()
        Me.txtReasonForLoginFailure = New System.Windows.Forms.RichTextBox()
        Me.lblReasonForLoginFailure = New System.Windows.Forms.Label()
        Me.txtNoOfTimesLoginFailed = New System.Windows.Forms.TextBox()
        Me.lblNoOfTimesLoginFailed = New System.Windows.Forms.Label()
        Me.txtNoOfLogins = New System.Windows.Forms.TextBox()
        Me.lblNoOfLogins = New System.Windows.Forms.Label()
        Me.lblPlansSelected = New System.Windows.Forms.Label()
        Me.gbRatings = New System.Windows.Forms.GroupBox()
        Me.cmbBrowsingExperience = New System.Windows.Forms.ComboBox()
        Me.lblBrowsingExperience = New System.Windows.Forms.Label()
        Me.cmbCyberbuttlerExperience = New System.Windows.Forms.ComboBox()
        Me.lblCyberbuttlerExperience = New System.Windows.Forms.Label()
        Me.cmbLoginFirstAttempt = New System.Windows.Forms.ComboBox()
        Me.lblLoginFirstAttempt = New System.Windows.Forms.Label()
        Me.gbGuestDetails = New System.Windows.Forms.GroupBox()
        Me.cmbVisitType = New System.Windows.Forms.ComboBox()
        Me.lblVisitType = New System.Windows.Forms.Label()
        Me.cmbNationality = New System.Windows.Forms.ComboBox()
        Me.lblNationality = New System.Windows.Forms.Label()
        Me.cmbGender = New System.Windows.Forms.ComboBox()
        Me.lblGender = New System.Windows.Forms.Label()
        Me.txtGuestName = New System.Windows.Forms.TextBox()
        Me.lblGuestName = New System.Windows.Forms.Label()
        Me.txtRoomNo = New System.Windows.Forms.TextBox()
        Me.lblRoomNo = New System.Windows.Forms.Label()
        Me.gbDates = New System.Windows.Forms.GroupBox()
        Me.lblCheckOut = New System.Windows.Forms.Label()
        Me.dtpCheckOut = New System.Windows.Forms.DateTimePicker()
        Me.lblCheckIn = New System.Windows.Forms.Label()
        Me.dtpCheckIn = New System.Windows.Forms.DateTimePicker()
        Me.lblDateOfCard = New System.Windows.Forms.Label()
        Me.dtpDateOfCard = New System.Windows.Forms.DateTimePicker()
        Me.pbPELVIRIA = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnLogout = New System.Windows.Forms.Button()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.pbLoad = New System.Windows.Forms.PictureBox()
        Me.lnklblReports = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanelMain.SuspendLayout()
        Me.gbAssistance.SuspendLayout()
        Me.gbComments.SuspendLayout()
        Me.gbCourtesyCallDetails.SuspendLayout()
        Me.gbUsageDetails.SuspendLayout()
        Me.gbLoginDetails.SuspendLayout()
        Me.gbRatings.SuspendLayout()
        Me.gbGuestDetails.SuspendLayout()
        Me.gbDates.SuspendLayout()
        CType(Me.pbPELVIRIA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbLoad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelMain
        '
        Me.PanelMain.BackColor = System.Drawing.Color.Transparent
        Me.PanelMain.Controls.Add(Me.gbAssistance)
        Me.PanelMain.Controls.Add(Me.gbComments)
        Me.PanelMain.Controls.Add(Me.gbCourtesyCallDetails)
        Me.PanelMain.Controls.Add(Me.gbUsageDetails)
        Me.PanelMain.Controls.Add(Me.gbLoginDetails)
        Me.PanelMain.Controls.Add(Me.gbRatings)
        Me.PanelMain.Controls.Add(Me.gbGuestDetails)
        Me.PanelMain.Controls.Add(Me.gbDates)
        Me.PanelMain.Location = New System.Drawing.Point(12, 103)
        Me.PanelMain.Name = "PanelMain"
        Me.PanelMain.Size = New System.Drawing.Size(819, 389)
        Me.PanelMain.TabIndex = 0
        '
        'gbAssistance
        '
        Me.gbAssistance.Controls.Add(Me.cmbGuestCalledForAssistance)
        Me.gbAssistance.Controls.Add(Me.lblGuestCalledForAssistance)
        Me.gbAssistance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbAssistance.Location = New System.Drawing.Point(13, 213)
        Me.gbAssistance.Name = "gbAssistance"
        Me.gbAssistance.Size = New System.Drawing.Size(269, 56)
        Me.gbAssistance.TabIndex = 6
        Me.gbAssistance.TabStop = False
        Me.gbAssistance.Text = "Assistance"
        '
        'cmbGuestCalledForAssistance
        '
        Me.cmbGuestCalledForAssistance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGuestCalledForAssistance.FormattingEnabled = True
        Me.cmbGuestCalledForAssistance.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbGuestCalledForAssistance.Location = New System.Drawing.Point(153, 21)
        Me.cmbGuestCalledForAssistance.Name = "cmbGuestCalledForAssistance"
        Me.cmbGuestCalledForAssistance.Size = New System.Drawing.Size(102, 21)
        Me.cmbGuestCalledForAssistance.TabIndex = 1
        '
        'lblGuestCalledForAssistance
        '
        Me.lblGuestCalledForAssistance.AutoSize = True
        Me.lblGuestCalledForAssistance.Location = New System.Drawing.Point(6, 25)
        Me.lblGuestCalledForAssistance.Name = "lblGuestCalledForAssistance"
        Me.lblGuestCalledForAssistance.Size = New System.Drawing.Size(141, 13)
        Me.lblGuestCalledForAssistance.TabIndex = 0
        Me.lblGuestCalledForAssistance.Text = "Guest called for Assistance?"
        '
        'gbComments
        '
        Me.gbComments.Controls.Add(Me.txtGuestComments)
        Me.gbComments.Controls.Add(Me.txtHDEComments)
        Me.gbComments.Controls.Add(Me.lblHDEComments)
        Me.gbComments.Controls.Add(Me.lblGuestComments)
        Me.gbComments.Location = New System.Drawing.Point(292, 213)
        Me.gbComments.Name = "gbComments"
        Me.gbComments.Size = New System.Drawing.Size(267, 173)
        Me.gbComments.TabIndex = 14
        Me.gbComments.TabStop = False
        Me.gbComments.Text = "Comments"
        '
        'txtGuestComments
        '
        Me.txtGuestComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.txtGuestComments.Location = New System.Drawing.Point(68, 17)
        Me.txtGuestComments.Name = "txtGuestComments"
        Me.txtGuestComments.Size = New System.Drawing.Size(182, 78)
        Me.txtGuestComments.TabIndex = 13
        Me.txtGuestComments.Text = ""
        '
        'txtHDEComments
        '
        Me.txtHDEComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.txtHDEComments.Location = New System.Drawing.Point(68, 101)
        Me.txtHDEComments.Name = "txtHDEComments"
        Me.txtHDEComments.Size = New System.Drawing.Size(182, 66)
        Me.txtHDEComments.TabIndex = 12
        Me.txtHDEComments.Text = ""
        '
        'lblHDEComments
        '
        Me.lblHDEComments.Location = New System.Drawing.Point(6, 120)
        Me.lblHDEComments.Name = "lblHDEComments"
        Me.lblHDEComments.Size = New System.Drawing.Size(56, 28)
        Me.lblHDEComments.TabIndex = 4
        Me.lblHDEComments.Text = "HDE Comments"
        '
        'lblGuestComments
        '
        Me.lblGuestComments.Location = New System.Drawing.Point(6, 42)
        Me.lblGuestComments.Name = "lblGuestComments"
        Me.lblGuestComments.Size = New System.Drawing.Size(56, 29)
        Me.lblGuestComments.TabIndex = 0
        Me.lblGuestComments.Text = "Guest Comments"
        '
        'gbCourtesyCallDetails
        '
        Me.gbCourtesyCallDetails.Controls.Add(Me.txtCourtesyCallComments)
        Me.gbCourtesyCallDetails.Controls.Add(Me.cmbCourtesyCallMadeBy)
        Me.gbCourtesyCallDetails.Controls.Add(Me.cmbCourtesyCallMade)
        Me.gbCourtesyCallDetails.Controls.Add(Me.lblCourtesyCallComments)
        Me.gbCourtesyCallDetails.Controls.Add(Me.lblCourtesyCallMadeBy)
        Me.gbCourtesyCallDetails.Controls.Add(Me.lblCourtesyCallMade)
        Me.gbCourtesyCallDetails.Location = New System.Drawing.Point(566, 213)
        Me.gbCourtesyCallDetails.Name = "gbCourtesyCallDetails"
        Me.gbCourtesyCallDetails.Size = New System.Drawing.Size(249, 173)
        Me.gbCourtesyCallDetails.TabIndex = 13
        Me.gbCourtesyCallDetails.TabStop = False
        Me.gbCourtesyCallDetails.Text = "Courtesy Call Details"
        '
        'txtCourtesyCallComments
        '
        Me.txtCourtesyCallComments.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.txtCourtesyCallComments.Location = New System.Drawing.Point(77, 58)
        Me.txtCourtesyCallComments.Name = "txtCourtesyCallComments"
        Me.txtCourtesyCallComments.Size = New System.Drawing.Size(166, 109)
        Me.txtCourtesyCallComments.TabIndex = 12
        Me.txtCourtesyCallComments.Text = ""
        '
        'cmbCourtesyCallMadeBy
        '
        Me.cmbCourtesyCallMadeBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCourtesyCallMadeBy.FormattingEnabled = True
        Me.cmbCourtesyCallMadeBy.Location = New System.Drawing.Point(180, 25)
        Me.cmbCourtesyCallMadeBy.Name = "cmbCourtesyCallMadeBy"
        Me.cmbCourtesyCallMadeBy.Size = New System.Drawing.Size(63, 21)
        Me.cmbCourtesyCallMadeBy.TabIndex = 11
        '
        'cmbCourtesyCallMade
        '
        Me.cmbCourtesyCallMade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCourtesyCallMade.FormattingEnabled = True
        Me.cmbCourtesyCallMade.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbCourtesyCallMade.Location = New System.Drawing.Point(77, 25)
        Me.cmbCourtesyCallMade.Name = "cmbCourtesyCallMade"
        Me.cmbCourtesyCallMade.Size = New System.Drawing.Size(55, 21)
        Me.cmbCourtesyCallMade.TabIndex = 10
        '
        'lblCourtesyCallComments
        '
        Me.lblCourtesyCallComments.Location = New System.Drawing.Point(6, 98)
        Me.lblCourtesyCallComments.Name = "lblCourtesyCallComments"
        Me.lblCourtesyCallComments.Size = New System.Drawing.Size(72, 28)
        Me.lblCourtesyCallComments.TabIndex = 4
        Me.lblCourtesyCallComments.Text = "Courtesy Call Comments"
        '
        'lblCourtesyCallMadeBy
        '
        Me.lblCourtesyCallMadeBy.Location = New System.Drawing.Point(138, 21)
        Me.lblCourtesyCallMadeBy.Name = "lblCourtesyCallMadeBy"
        Me.lblCourtesyCallMadeBy.Size = New System.Drawing.Size(36, 29)
        Me.lblCourtesyCallMadeBy.TabIndex = 2
        Me.lblCourtesyCallMadeBy.Text = "Made By"
        '
        'lblCourtesyCallMade
        '
        Me.lblCourtesyCallMade.Location = New System.Drawing.Point(6, 21)
        Me.lblCourtesyCallMade.Name = "lblCourtesyCallMade"
        Me.lblCourtesyCallMade.Size = New System.Drawing.Size(66, 29)
        Me.lblCourtesyCallMade.TabIndex = 0
        Me.lblCourtesyCallMade.Text = "Courtesy Call Made?"
        '
        'gbUsageDetails
        '
        Me.gbUsageDetails.Controls.Add(Me.cmbUsedFromWiredWifi)
        Me.gbUsageDetails.Controls.Add(Me.cmbUsedFromBC)
        Me.gbUsageDetails.Controls.Add(Me.cmbUsedFrom)
        Me.gbUsageDetails.Controls.Add(Me.txtNoOfDevicesUsed)
        Me.gbUsageDetails.Controls.Add(Me.lblNoOfDevicesUsed)
        Me.gbUsageDetails.Controls.Add(Me.lblUsedFromWiredWifi)
        Me.gbUsageDetails.Controls.Add(Me.lblUsedFromBC)
        Me.gbUsageDetails.Controls.Add(Me.lblUsedFrom)
        Me.gbUsageDetails.Location = New System.Drawing.Point(566, 59)
        Me.gbUsageDetails.Name = "gbUsageDetails"
        Me.gbUsageDetails.Size = New System.Drawing.Size(249, 148)
        Me.gbUsageDetails.TabIndex = 8
        Me.gbUsageDetails.TabStop = False
        Me.gbUsageDetails.Text = "Usage Details"
        '
        'cmbUsedFromWiredWifi
        '
        Me.cmbUsedFromWiredWifi.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsedFromWiredWifi.FormattingEnabled = True
        Me.cmbUsedFromWiredWifi.Items.AddRange(New Object() {"Wired", "Wi-Fi", "Wired & Wi-Fi", "None"})
        Me.cmbUsedFromWiredWifi.Location = New System.Drawing.Point(127, 49)
        Me.cmbUsedFromWiredWifi.Name = "cmbUsedFromWiredWifi"
        Me.cmbUsedFromWiredWifi.Size = New System.Drawing.Size(116, 21)
        Me.cmbUsedFromWiredWifi.TabIndex = 12
        '
        'cmbUsedFromBC
        '
        Me.cmbUsedFromBC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsedFromBC.FormattingEnabled = True
        Me.cmbUsedFromBC.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbUsedFromBC.Location = New System.Drawing.Point(127, 78)
        Me.cmbUsedFromBC.Name = "cmbUsedFromBC"
        Me.cmbUsedFromBC.Size = New System.Drawing.Size(116, 21)
        Me.cmbUsedFromBC.TabIndex = 11
        '
        'cmbUsedFrom
        '
        Me.cmbUsedFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbUsedFrom.FormattingEnabled = True
        Me.cmbUsedFrom.Items.AddRange(New Object() {"Room", "Public Area", "Room & PA", "None of the above"})
        Me.cmbUsedFrom.Location = New System.Drawing.Point(127, 18)
        Me.cmbUsedFrom.Name = "cmbUsedFrom"
        Me.cmbUsedFrom.Size = New System.Drawing.Size(116, 21)
        Me.cmbUsedFrom.TabIndex = 10
        '
        'txtNoOfDevicesUsed
        '
        Me.txtNoOfDevicesUsed.Location = New System.Drawing.Point(127, 109)
        Me.txtNoOfDevicesUsed.Name = "txtNoOfDevicesUsed"
        Me.txtNoOfDevicesUsed.Size = New System.Drawing.Size(116, 20)
        Me.txtNoOfDevicesUsed.TabIndex = 7
        '
        'lblNoOfDevicesUsed
        '
        Me.lblNoOfDevicesUsed.AutoSize = True
        Me.lblNoOfDevicesUsed.Location = New System.Drawing.Point(9, 113)
        Me.lblNoOfDevicesUsed.Name = "lblNoOfDevicesUsed"
        Me.lblNoOfDevicesUsed.Size = New System.Drawing.Size(102, 13)
        Me.lblNoOfDevicesUsed.TabIndex = 6
        Me.lblNoOfDevicesUsed.Text = "No. of devices used"
        '
        'lblUsedFromWiredWifi
        '
        Me.lblUsedFromWiredWifi.AutoSize = True
        Me.lblUsedFromWiredWifi.Location = New System.Drawing.Point(9, 52)
        Me.lblUsedFromWiredWifi.Name = "lblUsedFromWiredWifi"
        Me.lblUsedFromWiredWifi.Size = New System.Drawing.Size(98, 13)
        Me.lblUsedFromWiredWifi.TabIndex = 4
        Me.lblUsedFromWiredWifi.Text = "Used Wired / Wi-Fi"
        '
        'lblUsedFromBC
        '
        Me.lblUsedFromBC.AutoSize = True
        Me.lblUsedFromBC.Location = New System.Drawing.Point(9, 81)
        Me.lblUsedFromBC.Name = "lblUsedFromBC"
        Me.lblUsedFromBC.Size = New System.Drawing.Size(78, 13)
        Me.lblUsedFromBC.TabIndex = 2
        Me.lblUsedFromBC.Text = "Used from BC?"
        '
        'lblUsedFrom
        '
        Me.lblUsedFrom.AutoSize = True
        Me.lblUsedFrom.Location = New System.Drawing.Point(9, 22)
        Me.lblUsedFrom.Name = "lblUsedFrom"
        Me.lblUsedFrom.Size = New System.Drawing.Size(55, 13)
        Me.lblUsedFrom.TabIndex = 0
        Me.lblUsedFrom.Text = "Used from"
        '
        'gbLoginDetails
        '
        Me.gbLoginDetails.Controls.Add(Me.txtPlansSelected)
        Me.gbLoginDetails.Controls.Add(Me.txtReasonForLoginFailure)
        Me.gbLoginDetails.Controls.Add(Me.lblReasonForLoginFailure)
        Me.gbLoginDetails.Controls.Add(Me.txtNoOfTimesLoginFailed)
        Me.gbLoginDetails.Controls.Add(Me.lblNoOfTimesLoginFailed)
        Me.gbLoginDetails.Controls.Add(Me.txtNoOfLogins)
        Me.gbLoginDetails.Controls.Add(Me.lblNoOfLogins)
        Me.gbLoginDetails.Controls.Add(Me.lblPlansSelected)
        Me.gbLoginDetails.Location = New System.Drawing.Point(292, 59)
        Me.gbLoginDetails.Name = "gbLoginDetails"
        Me.gbLoginDetails.Size = New System.Drawing.Size(267, 148)
        Me.gbLoginDetails.TabIndex = 3
        Me.gbLoginDetails.TabStop = False
        Me.gbLoginDetails.Text = "Login Details"
        '
        'txtPlansSelected
        '
        Me.txtPlansSelected.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.txtPlansSelected.Location = New System.Drawing.Point(89, 19)
        Me.txtPlansSelected.Name = "txtPlansSelected"
        Me.txtPlansSelected.Size = New System.Drawing.Size(161, 38)
        Me.txtPlansSelected.TabIndex = 9
        Me.txtPlansSelected.Text = ""
        '
        'txtReasonForLoginFailure
        '
        Me.txtReasonForLoginFailure.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.txtReasonForLoginFailure.Location = New System.Drawing.Point(89, 93)
        Me.txtReasonForLoginFailure.Name = "txtReasonForLoginFailure"
        Me.txtReasonForLoginFailure.Size = New System.Drawing.Size(161, 38)
        Me.txtReasonForLoginFailure.TabIndex = 8
        Me.txtReasonForLoginFailure.Text = ""
        '
        'lblReasonForLoginFailure
        '
        Me.lblReasonForLoginFailure.Location = New System.Drawing.Point(9, 99)
        Me.lblReasonForLoginFailure.Name = "lblReasonForLoginFailure"
        Me.lblReasonForLoginFailure.Size = New System.Drawing.Size(66, 27)
        Me.lblReasonForLoginFailure.TabIndex = 6
        Me.lblReasonForLoginFailure.Text = "Reason for login failure"
        '
        'txtNoOfTimesLoginFailed
        '
        Me.txtNoOfTimesLoginFailed.Location = New System.Drawing.Point(207, 66)
        Me.txtNoOfTimesLoginFailed.Name = "txtNoOfTimesLoginFailed"
        Me.txtNoOfTimesLoginFailed.Size = New System.Drawing.Size(43, 20)
        Me.txtNoOfTimesLoginFailed.TabIndex = 5
        '
        'lblNoOfTimesLoginFailed
        '
        Me.lblNoOfTimesLoginFailed.Location = New System.Drawing.Point(142, 63)
        Me.lblNoOfTimesLoginFailed.Name = "lblNoOfTimesLoginFailed"
        Me.lblNoOfTimesLoginFailed.Size = New System.Drawing.Size(69, 26)
        Me.lblNoOfTimesLoginFailed.TabIndex = 4
        Me.lblNoOfTimesLoginFailed.Text = "No. of times login failed"
        '
        'txtNoOfLogins
        '
        Me.txtNoOfLogins.Location = New System.Drawing.Point(89, 66)
        Me.txtNoOfLogins.Name = "txtNoOfLogins"
        Me.txtNoOfLogins.Size = New System.Drawing.Size(43, 20)
        Me.txtNoOfLogins.TabIndex = 3
        '
        'lblNoOfLogins
        '
        Me.lblNoOfLogins.AutoSize = True
        Me.lblNoOfLogins.Location = New System.Drawing.Point(9, 70)
        Me.lblNoOfLogins.Name = "lblNoOfLogins"
        Me.lblNoOfLogins.Size = New System.Drawing.Size(66, 13)
        Me.lblNoOfLogins.TabIndex = 2
        Me.lblNoOfLogins.Text = "No. of logins"
        '
        'lblPlansSelected
        '
        Me.lblPlansSelected.Location = New System.Drawing.Point(9, 24)
        Me.lblPlansSelected.Name = "lblPlansSelected"
        Me.lblPlansSelected.Size = New System.Drawing.Size(87, 28)
        Me.lblPlansSelected.TabIndex = 0
        Me.lblPlansSelected.Text = "Plans selected during Stay"
        '
        'gbRatings
        '
        Me.gbRatings.Controls.Add(Me.cmbBrowsingExperience)
        Me.gbRatings.Controls.Add(Me.lblBrowsingExperience)
        Me.gbRatings.Controls.Add(Me.cmbCyberbuttlerExperience)
        Me.gbRatings.Controls.Add(Me.lblCyberbuttlerExperience)
        Me.gbRatings.Controls.Add(Me.cmbLoginFirstAttempt)
        Me.gbRatings.Controls.Add(Me.lblLoginFirstAttempt)
        Me.gbRatings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbRatings.Location = New System.Drawing.Point(13, 275)
        Me.gbRatings.Name = "gbRatings"
        Me.gbRatings.Size = New System.Drawing.Size(269, 111)
        Me.gbRatings.TabIndex = 2
        Me.gbRatings.TabStop = False
        Me.gbRatings.Text = "Ratings"
        '
        'cmbBrowsingExperience
        '
        Me.cmbBrowsingExperience.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBrowsingExperience.FormattingEnabled = True
        Me.cmbBrowsingExperience.Location = New System.Drawing.Point(125, 74)
        Me.cmbBrowsingExperience.Name = "cmbBrowsingExperience"
        Me.cmbBrowsingExperience.Size = New System.Drawing.Size(130, 21)
        Me.cmbBrowsingExperience.TabIndex = 5
        '
        'lblBrowsingExperience
        '
        Me.lblBrowsingExperience.AutoSize = True
        Me.lblBrowsingExperience.Location = New System.Drawing.Point(6, 78)
        Me.lblBrowsingExperience.Name = "lblBrowsingExperience"
        Me.lblBrowsingExperience.Size = New System.Drawing.Size(106, 13)
        Me.lblBrowsingExperience.TabIndex = 4
        Me.lblBrowsingExperience.Text = "Browsing Experience"
        '
        'cmbCyberbuttlerExperience
        '
        Me.cmbCyberbuttlerExperience.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCyberbuttlerExperience.FormattingEnabled = True
        Me.cmbCyberbuttlerExperience.Location = New System.Drawing.Point(125, 46)
        Me.cmbCyberbuttlerExperience.Name = "cmbCyberbuttlerExperience"
        Me.cmbCyberbuttlerExperience.Size = New System.Drawing.Size(130, 21)
        Me.cmbCyberbuttlerExperience.TabIndex = 3
        '
        'lblCyberbuttlerExperience
        '
        Me.lblCyberbuttlerExperience.AutoSize = True
        Me.lblCyberbuttlerExperience.Location = New System.Drawing.Point(6, 50)
        Me.lblCyberbuttlerExperience.Name = "lblCyberbuttlerExperience"
        Me.lblCyberbuttlerExperience.Size = New System.Drawing.Size(116, 13)
        Me.lblCyberbuttlerExperience.TabIndex = 2
        Me.lblCyberbuttlerExperience.Text = "Cyberbuttler Interaction"
        '
        'cmbLoginFirstAttempt
        '
        Me.cmbLoginFirstAttempt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLoginFirstAttempt.FormattingEnabled = True
        Me.cmbLoginFirstAttempt.Location = New System.Drawing.Point(125, 16)
        Me.cmbLoginFirstAttempt.Name = "cmbLoginFirstAttempt"
        Me.cmbLoginFirstAttempt.Size = New System.Drawing.Size(130, 21)
        Me.cmbLoginFirstAttempt.TabIndex = 1
        '
        'lblLoginFirstAttempt
        '
        Me.lblLoginFirstAttempt.AutoSize = True
        Me.lblLoginFirstAttempt.Location = New System.Drawing.Point(6, 20)
        Me.lblLoginFirstAttempt.Name = "lblLoginFirstAttempt"
        Me.lblLoginFirstAttempt.Size = New System.Drawing.Size(94, 13)
        Me.lblLoginFirstAttempt.TabIndex = 0
        Me.lblLoginFirstAttempt.Text = "Login First Attempt"
        '
        'gbGuestDetails
        '
        Me.gbGuestDetails.Controls.Add(Me.cmbVisitType)
        Me.gbGuestDetails.Controls.Add(Me.lblVisitType)
        Me.gbGuestDetails.Controls.Add(Me.cmbNationality)
        Me.gbGuestDetails.Controls.Add(Me.lblNationality)
        Me.gbGuestDetails.Controls.Add(Me.cmbGender)
        Me.gbGuestDetails.Controls.Add(Me.lblGender)
        Me.gbGuestDetails.Controls.Add(Me.txtGuestName)
        Me.gbGuestDetails.Controls.Add(Me.lblGuestName)
        Me.gbGuestDetails.Controls.Add(Me.txtRoomNo)
        Me.gbGuestDetails.Controls.Add(Me.lblRoomNo)
        Me.gbGuestDetails.Location = New System.Drawing.Point(13, 59)
        Me.gbGuestDetails.Name = "gbGuestDetails"
        Me.gbGuestDetails.Size = New System.Drawing.Size(269, 148)
        Me.gbGuestDetails.TabIndex = 1
        Me.gbGuestDetails.TabStop = False
        Me.gbGuestDetails.Text = "Guest Details"
        '
        'cmbVisitType
        '
        Me.cmbVisitType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVisitType.FormattingEnabled = True
        Me.cmbVisitType.Items.AddRange(New Object() {"First Time", "Repeat"})
        Me.cmbVisitType.Location = New System.Drawing.Point(77, 109)
        Me.cmbVisitType.Name = "cmbVisitType"
        Me.cmbVisitType.Size = New System.Drawing.Size(178, 21)
        Me.cmbVisitType.TabIndex = 9
        '
        'lblVisitType
        '
        Me.lblVisitType.AutoSize = True
        Me.lblVisitType.Location = New System.Drawing.Point(6, 113)
        Me.lblVisitType.Name = "lblVisitType"
        Me.lblVisitType.Size = New System.Drawing.Size(53, 13)
        Me.lblVisitType.TabIndex = 8
        Me.lblVisitType.Text = "Visit Type"
        '
        'cmbNationality
        '
        Me.cmbNationality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNationality.FormattingEnabled = True
        Me.cmbNationality.Location = New System.Drawing.Point(77, 78)
        Me.cmbNationality.Name = "cmbNationality"
        Me.cmbNationality.Size = New System.Drawing.Size(178, 21)
        Me.cmbNationality.TabIndex = 7
        '
        'lblNationality
        '
        Me.lblNationality.AutoSize = True
        Me.lblNationality.Location = New System.Drawing.Point(6, 82)
        Me.lblNationality.Name = "lblNationality"
        Me.lblNationality.Size = New System.Drawing.Size(56, 13)
        Me.lblNationality.TabIndex = 6
        Me.lblNationality.Text = "Nationality"
        '
        'cmbGender
        '
        Me.cmbGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(187, 49)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(68, 21)
        Me.cmbGender.TabIndex = 5
        '
        'lblGender
        '
        Me.lblGender.AutoSize = True
        Me.lblGender.Location = New System.Drawing.Point(139, 53)
        Me.lblGender.Name = "lblGender"
        Me.lblGender.Size = New System.Drawing.Size(42, 13)
        Me.lblGender.TabIndex = 4
        Me.lblGender.Text = "Gender"
        '
        'txtGuestName
        '
        Me.txtGuestName.Location = New System.Drawing.Point(78, 18)
        Me.txtGuestName.Name = "txtGuestName"
        Me.txtGuestName.Size = New System.Drawing.Size(177, 20)
        Me.txtGuestName.TabIndex = 3
        '
        'lblGuestName
        '
        Me.lblGuestName.AutoSize = True
        Me.lblGuestName.Location = New System.Drawing.Point(6, 22)
        Me.lblGuestName.Name = "lblGuestName"
        Me.lblGuestName.Size = New System.Drawing.Size(66, 13)
        Me.lblGuestName.TabIndex = 2
        Me.lblGuestName.Text = "Guest Name"
        '
        'txtRoomNo
        '
        Me.txtRoomNo.Location = New System.Drawing.Point(77, 49)
        Me.txtRoomNo.Name = "txtRoomNo"
        Me.txtRoomNo.Size = New System.Drawing.Size(56, 20)
        Me.txtRoomNo.TabIndex = 1
        '
        'lblRoomNo
        '
        Me.lblRoomNo.AutoSize = True
        Me.lblRoomNo.Location = New System.Drawing.Point(6, 53)
        Me.lblRoomNo.Name = "lblRoomNo"
        Me.lblRoomNo.Size = New System.Drawing.Size(52, 13)
        Me.lblRoomNo.TabIndex = 0
        Me.lblRoomNo.Text = "Room No"
        '
        'gbDates
        '
        Me.gbDates.Controls.Add(Me.lblCheckOut)
        Me.gbDates.Controls.Add(Me.dtpCheckOut)
        Me.gbDates.Controls.Add(Me.lblCheckIn)
        Me.gbDates.Controls.Add(Me.dtpCheckIn)
        Me.gbDates.Controls.Add(Me.lblDateOfCard)
        Me.gbDates.Controls.Add(Me.dtpDateOfCard)
        Me.gbDates.Location = New System.Drawing.Point(13, 6)
        Me.gbDates.Name = "gbDates"
        Me.gbDates.Size = New System.Drawing.Size(802, 47)
        Me.gbDates.TabIndex = 0
        Me.gbDates.TabStop = False
        Me.gbDates.Text = "Dates"
        '
        'lblCheckOut
        '
        Me.lblCheckOut.AutoSize = True
        Me.lblCheckOut.Location = New System.Drawing.Point(507, 20)
        Me.lblCheckOut.Name = "lblCheckOut"
        Me.lblCheckOut.Size = New System.Drawing.Size(58, 13)
        Me.lblCheckOut.TabIndex = 5
        Me.lblCheckOut.Text = "Check Out"
        '
        'dtpCheckOut
        '
        Me.dtpCheckOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCheckOut.Location = New System.Drawing.Point(571, 16)
        Me.dtpCheckOut.Name = "dtpCheckOut"
        Me.dtpCheckOut.Size = New System.Drawing.Size(120, 20)
        Me.dtpCheckOut.TabIndex = 4
        '
        'lblCheckIn
        '
        Me.lblCheckIn.AutoSize = True
        Me.lblCheckIn.Location = New System.Drawing.Point(304, 20)
        Me.lblCheckIn.Name = "lblCheckIn"
        Me.lblCheckIn.Size = New System.Drawing.Size(50, 13)
        Me.lblCheckIn.TabIndex = 3
        Me.lblCheckIn.Text = "Check In"
        '
        'dtpCheckIn
        '
        Me.dtpCheckIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCheckIn.Location = New System.Drawing.Point(360, 16)
        Me.dtpCheckIn.Name = "dtpCheckIn"
        Me.dtpCheckIn.Size = New System.Drawing.Size(120, 20)
        Me.dtpCheckIn.TabIndex = 2
        '
        'lblDateOfCard
        '
        Me.lblDateOfCard.AutoSize = True
        Me.lblDateOfCard.Location = New System.Drawing.Point(78, 20)
        Me.lblDateOfCard.Name = "lblDateOfCard"
        Me.lblDateOfCard.Size = New System.Drawing.Size(69, 13)
        Me.lblDateOfCard.TabIndex = 1
        Me.lblDateOfCard.Text = "Date Of Card"
        '
        'dtpDateOfCard
        '
        Me.dtpDateOfCard.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOfCard.Location = New System.Drawing.Point(153, 16)
        Me.dtpDateOfCard.Name = "dtpDateOfCard"
        Me.dtpDateOfCard.Size = New System.Drawing.Size(120, 20)
        Me.dtpDateOfCard.TabIndex = 0
        '
        'pbPELVIRIA
        '
        Me.pbPELVIRIA.BackColor = System.Drawing.Color.Transparent
        Me.pbPELVIRIA.BackgroundImage = CType(resources.GetObject("pbPELVIRIA.BackgroundImage"), System.Drawing.Image)
        Me.pbPELVIRIA.ErrorImage = CType(resources.GetObject("pbPELVIRIA.ErrorImage"), System.Drawing.Image)
        Me.pbPELVIRIA.Image = CType(resources.GetObject("pbPELVIRIA.Image"), System.Drawing.Image)
        Me.pbPELVIRIA.InitialImage = CType(resources.GetObject("pbPELVIRIA.InitialImage"), System.Drawing.Image)
        Me.pbPELVIRIA.Location = New System.Drawing.Point(12, 12)
        Me.pbPELVIRIA.Name = "pbPELVIRIA"
        Me.pbPELVIRIA.Size = New System.Drawing.Size(398, 62)
        Me.pbPELVIRIA.TabIndex = 1
        Me.pbPELVIRIA.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(642, 517)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 21)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'btnLogout
        '
        Me.btnLogout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLogout.BackColor = System.Drawing.Color.Transparent
        Me.btnLogout.BackgroundImage = CType(resources.GetObject("btnLogout.BackgroundImage"), System.Drawing.Image)
        Me.btnLogout.FlatAppearance.BorderSize = 0
        Me.btnLogout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnLogout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnLogout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLogout.Location = New System.Drawing.Point(705, 12)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(75, 24)
        Me.btnLogout.TabIndex = 3
        Me.btnLogout.UseVisualStyleBackColor = False
        '
        'lblUserName
        '
        Me.lblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUserName.AutoSize = True
        Me.lblUserName.BackColor = System.Drawing.Color.Transparent
        Me.lblUserName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(737, 49)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(69, 13)
        Me.lblUserName.TabIndex = 4
        Me.lblUserName.Text = "User Name"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(705, 42)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSave.FlatAppearance.BorderSize = 0
        Me.btnSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(383, 514)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 33)
        Me.btnSave.TabIndex = 6
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'bgWorker
        '
        '
        'pbLoad
        '
        Me.pbLoad.BackColor = System.Drawing.Color.Transparent
        Me.pbLoad.ErrorImage = CType(resources.GetObject("pbLoad.ErrorImage"), System.Drawing.Image)
        Me.pbLoad.Image = CType(resources.GetObject("pbLoad.Image"), System.Drawing.Image)
        Me.pbLoad.InitialImage = CType(resources.GetObject("pbLoad.InitialImage"), System.Drawing.Image)
        Me.pbLoad.Location = New System.Drawing.Point(222, 512)
        Me.pbLoad.Name = "pbLoad"
        Me.pbLoad.Size = New System.Drawing.Size(155, 30)
        Me.pbLoad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbLoad.TabIndex = 20
        Me.pbLoad.TabStop = False
        Me.pbLoad.Visible = False
        '
        'lnklblReports
        '
        Me.lnklblReports.AutoSize = True
        Me.lnklblReports.BackColor = System.Drawing.Color.Transparent
        Me.lnklblReports.Location = New System.Drawing.Point(28, 521)
        Me.lnklblReports.Name = "lnklblReports"
        Me.lnklblReports.Size = New System.Drawing.Size(100, 13)
        Me.lnklblReports.TabIndex = 21
        Me.lnklblReports.TabStop = True
        Me.lnklblReports.Text = "Go to Reports page"
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(12, 519)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.TabIndex = 22
        Me.PictureBox3.TabStop = False
        '
        'RenlaNia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(850, 550)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.lnklblReports)
        Me.Controls.Add(Me.pbLoad)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.btnLogout)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pbPELVIRIA)
        Me.Controls.Add(Me.PanelMain)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RenlaNia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PELVIRIA Reporting"
        Me.PanelMain.ResumeLayout(False)
        Me.gbAssistance.ResumeLayout(False)
        Me.gbAssistance.PerformLayout()
        Me.gbComments.ResumeLayout(False)
        Me.gbCourtesyCallDetails.ResumeLayout(False)
        Me.gbUsageDetails.ResumeLayout(False)
        Me.gbUsageDetails.PerformLayout()
        Me.gbLoginDetails.ResumeLayout(False)
        Me.gbLoginDetails.PerformLayout()
        Me.gbRatings.ResumeLayout(False)
        Me.gbRatings.PerformLayout()
        Me.gbGuestDetails.ResumeLayout(False)
        Me.gbGuestDetails.PerformLayout()
        Me.gbDates.ResumeLayout(False)
        Me.gbDates.PerformLayout()
        CType(Me.pbPELVIRIA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbLoad, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents gbDates As System.Windows.Forms.GroupBox
    Friend WithEvents lblDateOfCard As System.Windows.Forms.Label
    Friend WithEvents dtpDateOfCard As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCheckOut As System.Windows.Forms.Label
    Friend WithEvents dtpCheckOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblCheckIn As System.Windows.Forms.Label
    Friend WithEvents dtpCheckIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbGuestDetails As System.Windows.Forms.GroupBox
    Friend WithEvents txtRoomNo As System.Windows.Forms.TextBox
    Friend WithEvents lblRoomNo As System.Windows.Forms.Label
    Friend WithEvents txtGuestName As System.Windows.Forms.TextBox
    Friend WithEvents lblGuestName As System.Windows.Forms.Label
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents lblGender As System.Windows.Forms.Label
    Friend WithEvents cmbVisitType As System.Windows.Forms.ComboBox
    Friend WithEvents lblVisitType As System.Windows.Forms.Label
    Friend WithEvents cmbNationality As System.Windows.Forms.ComboBox
    Friend WithEvents lblNationality As System.Windows.Forms.Label
    Friend WithEvents pbPELVIRIA As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents gbRatings As System.Windows.Forms.GroupBox
    Friend WithEvents lblLoginFirstAttempt As System.Windows.Forms.Label
    Friend WithEvents cmbLoginFirstAttempt As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBrowsingExperience As System.Windows.Forms.ComboBox
    Friend WithEvents lblBrowsingExperience As System.Windows.Forms.Label
    Friend WithEvents cmbCyberbuttlerExperience As System.Windows.Forms.ComboBox
    Friend WithEvents lblCyberbuttlerExperience As System.Windows.Forms.Label
    Friend WithEvents btnLogout As System.Windows.Forms.Button
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents gbLoginDetails As System.Windows.Forms.GroupBox
    Friend WithEvents lblPlansSelected As System.Windows.Forms.Label
    Friend WithEvents txtNoOfLogins As System.Windows.Forms.TextBox
    Friend WithEvents lblNoOfLogins As System.Windows.Forms.Label
    Friend WithEvents lblReasonForLoginFailure As System.Windows.Forms.Label
    Friend WithEvents txtNoOfTimesLoginFailed As System.Windows.Forms.TextBox
    Friend WithEvents lblNoOfTimesLoginFailed As System.Windows.Forms.Label
    Friend WithEvents gbUsageDetails As System.Windows.Forms.GroupBox
    Friend WithEvents txtNoOfDevicesUsed As System.Windows.Forms.TextBox
    Friend WithEvents lblNoOfDevicesUsed As System.Windows.Forms.Label
    Friend WithEvents lblUsedFromWiredWifi As System.Windows.Forms.Label
    Friend WithEvents lblUsedFromBC As System.Windows.Forms.Label
    Friend WithEvents lblUsedFrom As System.Windows.Forms.Label
    Friend WithEvents cmbUsedFromWiredWifi As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUsedFromBC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbUsedFrom As System.Windows.Forms.ComboBox
    Friend WithEvents gbCourtesyCallDetails As System.Windows.Forms.GroupBox
    Friend WithEvents cmbCourtesyCallMadeBy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCourtesyCallMade As System.Windows.Forms.ComboBox
    Friend WithEvents lblCourtesyCallComments As System.Windows.Forms.Label
    Friend WithEvents lblCourtesyCallMadeBy As System.Windows.Forms.Label
    Friend WithEvents lblCourtesyCallMade As System.Windows.Forms.Label
    Friend WithEvents txtCourtesyCallComments As System.Windows.Forms.RichTextBox
    Friend WithEvents gbComments As System.Windows.Forms.GroupBox
    Friend WithEvents txtHDEComments As System.Windows.Forms.RichTextBox
    Friend WithEvents lblHDEComments As System.Windows.Forms.Label
    Friend WithEvents lblGuestComments As System.Windows.Forms.Label
    Friend WithEvents txtGuestComments As System.Windows.Forms.RichTextBox
    Friend WithEvents txtPlansSelected As System.Windows.Forms.RichTextBox
    Friend WithEvents txtReasonForLoginFailure As System.Windows.Forms.RichTextBox
    Friend WithEvents gbAssistance As System.Windows.Forms.GroupBox
    Friend WithEvents cmbGuestCalledForAssistance As System.Windows.Forms.ComboBox
    Friend WithEvents lblGuestCalledForAssistance As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents pbLoad As System.Windows.Forms.PictureBox
    Friend WithEvents lnklblReports As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox

End Class
