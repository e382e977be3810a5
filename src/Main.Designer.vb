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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.btnGetfff = New System.Windows.Forms.Button()
        Me.CompetitionTitleLong = New System.Windows.Forms.Label()
        Me.CompetitionDate = New System.Windows.Forms.Label()
        Me.lblCompetition = New System.Windows.Forms.Label()
        Me.lblDateFormat = New System.Windows.Forms.Label()
        Me.FirstName = New System.Windows.Forms.Label()
        Me.LastName = New System.Windows.Forms.Label()
        Me.Gender = New System.Windows.Forms.Label()
        Me.Country = New System.Windows.Forms.Label()
        Me.CFFLicence = New System.Windows.Forms.Label()
        Me.Club = New System.Windows.Forms.Label()
        Me.Rank = New System.Windows.Forms.Label()
        Me.lblRank = New System.Windows.Forms.Label()
        Me.lblClub = New System.Windows.Forms.Label()
        Me.lblCFFLicence = New System.Windows.Forms.Label()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.lblGender = New System.Windows.Forms.Label()
        Me.lblLastName = New System.Windows.Forms.Label()
        Me.lblFirstName = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblShortTitle = New System.Windows.Forms.Label()
        Me.ShortTitle = New System.Windows.Forms.Label()
        Me.lblAgeCategory = New System.Windows.Forms.Label()
        Me.AgeCategory = New System.Windows.Forms.Label()
        Me.lblGenderH = New System.Windows.Forms.Label()
        Me.GenderH = New System.Windows.Forms.Label()
        Me.lblWeapon = New System.Windows.Forms.Label()
        Me.Weapon = New System.Windows.Forms.Label()
        Me.lblOrganizer = New System.Windows.Forms.Label()
        Me.Organizer = New System.Windows.Forms.Label()
        Me.lblCompetitionType = New System.Windows.Forms.Label()
        Me.CompetitionType = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.fffOpened = New System.Windows.Forms.Label()
        Me.lblAthleteNum = New System.Windows.Forms.Label()
        Me.txtAthleteNum = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblFileLocation = New System.Windows.Forms.Label()
        Me.lblAthleteInfo = New System.Windows.Forms.Label()
        Me.lblDesign = New System.Windows.Forms.Label()
        Me.lblError = New System.Windows.Forms.Label()
        Me.NumErrors = New System.Windows.Forms.Label()
        Me.Conclusion = New System.Windows.Forms.Label()
        Me.lblOGenderCount = New System.Windows.Forms.Label()
        Me.OGCount = New System.Windows.Forms.Label()
        Me.btnAbout = New System.Windows.Forms.Button()
        Me.lblLanguageEN = New System.Windows.Forms.Label()
        Me.lblLanguageFR = New System.Windows.Forms.Label()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnGetfff
        '
        Me.btnGetfff.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGetfff.Location = New System.Drawing.Point(287, 12)
        Me.btnGetfff.Name = "btnGetfff"
        Me.btnGetfff.Size = New System.Drawing.Size(202, 113)
        Me.btnGetfff.TabIndex = 0
        Me.btnGetfff.Text = "Click for fff"
        Me.btnGetfff.UseVisualStyleBackColor = True
        '
        'CompetitionTitleLong
        '
        Me.CompetitionTitleLong.BackColor = System.Drawing.SystemColors.Control
        Me.CompetitionTitleLong.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompetitionTitleLong.Location = New System.Drawing.Point(118, 153)
        Me.CompetitionTitleLong.Name = "CompetitionTitleLong"
        Me.CompetitionTitleLong.Size = New System.Drawing.Size(214, 25)
        Me.CompetitionTitleLong.TabIndex = 1
        '
        'CompetitionDate
        '
        Me.CompetitionDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompetitionDate.Location = New System.Drawing.Point(169, 193)
        Me.CompetitionDate.Name = "CompetitionDate"
        Me.CompetitionDate.Size = New System.Drawing.Size(95, 20)
        Me.CompetitionDate.TabIndex = 2
        '
        'lblCompetition
        '
        Me.lblCompetition.AutoSize = True
        Me.lblCompetition.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompetition.Location = New System.Drawing.Point(12, 153)
        Me.lblCompetition.Name = "lblCompetition"
        Me.lblCompetition.Size = New System.Drawing.Size(110, 20)
        Me.lblCompetition.TabIndex = 4
        Me.lblCompetition.Text = "Competition:"
        '
        'lblDateFormat
        '
        Me.lblDateFormat.AutoSize = True
        Me.lblDateFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateFormat.Location = New System.Drawing.Point(12, 193)
        Me.lblDateFormat.Name = "lblDateFormat"
        Me.lblDateFormat.Size = New System.Drawing.Size(160, 20)
        Me.lblDateFormat.TabIndex = 5
        Me.lblDateFormat.Text = "Date (dd/mm/yyyy):"
        '
        'FirstName
        '
        Me.FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstName.Location = New System.Drawing.Point(12, 337)
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(152, 20)
        Me.FirstName.TabIndex = 6
        '
        'LastName
        '
        Me.LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastName.Location = New System.Drawing.Point(193, 337)
        Me.LastName.Name = "LastName"
        Me.LastName.Size = New System.Drawing.Size(152, 18)
        Me.LastName.TabIndex = 7
        '
        'Gender
        '
        Me.Gender.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gender.Location = New System.Drawing.Point(393, 337)
        Me.Gender.Name = "Gender"
        Me.Gender.Size = New System.Drawing.Size(65, 18)
        Me.Gender.TabIndex = 8
        Me.Gender.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Country
        '
        Me.Country.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Country.Location = New System.Drawing.Point(471, 337)
        Me.Country.Name = "Country"
        Me.Country.Size = New System.Drawing.Size(71, 20)
        Me.Country.TabIndex = 9
        Me.Country.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CFFLicence
        '
        Me.CFFLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CFFLicence.Location = New System.Drawing.Point(546, 337)
        Me.CFFLicence.Name = "CFFLicence"
        Me.CFFLicence.Size = New System.Drawing.Size(107, 20)
        Me.CFFLicence.TabIndex = 10
        '
        'Club
        '
        Me.Club.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Club.Location = New System.Drawing.Point(667, 337)
        Me.Club.Name = "Club"
        Me.Club.Size = New System.Drawing.Size(49, 20)
        Me.Club.TabIndex = 11
        Me.Club.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Rank
        '
        Me.Rank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rank.Location = New System.Drawing.Point(733, 337)
        Me.Rank.Name = "Rank"
        Me.Rank.Size = New System.Drawing.Size(53, 20)
        Me.Rank.TabIndex = 12
        Me.Rank.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRank
        '
        Me.lblRank.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank.Location = New System.Drawing.Point(733, 362)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(53, 27)
        Me.lblRank.TabIndex = 19
        Me.lblRank.Text = "Rank"
        Me.lblRank.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblClub
        '
        Me.lblClub.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClub.Location = New System.Drawing.Point(663, 363)
        Me.lblClub.Name = "lblClub"
        Me.lblClub.Size = New System.Drawing.Size(49, 25)
        Me.lblClub.TabIndex = 18
        Me.lblClub.Text = "Club"
        Me.lblClub.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCFFLicence
        '
        Me.lblCFFLicence.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCFFLicence.Location = New System.Drawing.Point(543, 363)
        Me.lblCFFLicence.Name = "lblCFFLicence"
        Me.lblCFFLicence.Size = New System.Drawing.Size(114, 25)
        Me.lblCFFLicence.TabIndex = 17
        Me.lblCFFLicence.Text = "CFF Licence"
        Me.lblCFFLicence.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCountry
        '
        Me.lblCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.Location = New System.Drawing.Point(467, 362)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(84, 27)
        Me.lblCountry.TabIndex = 16
        Me.lblCountry.Text = "Country"
        Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblGender
        '
        Me.lblGender.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGender.Location = New System.Drawing.Point(389, 362)
        Me.lblGender.Name = "lblGender"
        Me.lblGender.Size = New System.Drawing.Size(72, 27)
        Me.lblGender.TabIndex = 15
        Me.lblGender.Text = "Gender"
        Me.lblGender.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLastName
        '
        Me.lblLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.Location = New System.Drawing.Point(193, 364)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(152, 23)
        Me.lblLastName.TabIndex = 14
        Me.lblLastName.Text = "Last Name"
        Me.lblLastName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFirstName
        '
        Me.lblFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.Location = New System.Drawing.Point(11, 363)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(152, 25)
        Me.lblFirstName.TabIndex = 13
        Me.lblFirstName.Text = "First Name"
        Me.lblFirstName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(37, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'lblShortTitle
        '
        Me.lblShortTitle.AutoSize = True
        Me.lblShortTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShortTitle.Location = New System.Drawing.Point(424, 153)
        Me.lblShortTitle.Name = "lblShortTitle"
        Me.lblShortTitle.Size = New System.Drawing.Size(97, 20)
        Me.lblShortTitle.TabIndex = 21
        Me.lblShortTitle.Text = "Short Title:"
        '
        'ShortTitle
        '
        Me.ShortTitle.AutoSize = True
        Me.ShortTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShortTitle.Location = New System.Drawing.Point(537, 153)
        Me.ShortTitle.Name = "ShortTitle"
        Me.ShortTitle.Size = New System.Drawing.Size(0, 20)
        Me.ShortTitle.TabIndex = 22
        '
        'lblAgeCategory
        '
        Me.lblAgeCategory.AutoSize = True
        Me.lblAgeCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAgeCategory.Location = New System.Drawing.Point(291, 193)
        Me.lblAgeCategory.Name = "lblAgeCategory"
        Me.lblAgeCategory.Size = New System.Drawing.Size(123, 20)
        Me.lblAgeCategory.TabIndex = 23
        Me.lblAgeCategory.Text = "Age Category:"
        '
        'AgeCategory
        '
        Me.AgeCategory.AutoSize = True
        Me.AgeCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeCategory.Location = New System.Drawing.Point(420, 193)
        Me.AgeCategory.Name = "AgeCategory"
        Me.AgeCategory.Size = New System.Drawing.Size(0, 20)
        Me.AgeCategory.TabIndex = 24
        '
        'lblGenderH
        '
        Me.lblGenderH.AutoSize = True
        Me.lblGenderH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenderH.Location = New System.Drawing.Point(491, 193)
        Me.lblGenderH.Name = "lblGenderH"
        Me.lblGenderH.Size = New System.Drawing.Size(74, 20)
        Me.lblGenderH.TabIndex = 25
        Me.lblGenderH.Text = "Gender:"
        '
        'GenderH
        '
        Me.GenderH.AutoSize = True
        Me.GenderH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenderH.Location = New System.Drawing.Point(571, 193)
        Me.GenderH.Name = "GenderH"
        Me.GenderH.Size = New System.Drawing.Size(0, 20)
        Me.GenderH.TabIndex = 26
        '
        'lblWeapon
        '
        Me.lblWeapon.AutoSize = True
        Me.lblWeapon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeapon.Location = New System.Drawing.Point(624, 193)
        Me.lblWeapon.Name = "lblWeapon"
        Me.lblWeapon.Size = New System.Drawing.Size(80, 20)
        Me.lblWeapon.TabIndex = 27
        Me.lblWeapon.Text = "Weapon:"
        '
        'Weapon
        '
        Me.Weapon.AutoSize = True
        Me.Weapon.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Weapon.Location = New System.Drawing.Point(701, 193)
        Me.Weapon.Name = "Weapon"
        Me.Weapon.Size = New System.Drawing.Size(0, 20)
        Me.Weapon.TabIndex = 28
        '
        'lblOrganizer
        '
        Me.lblOrganizer.AutoSize = True
        Me.lblOrganizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrganizer.Location = New System.Drawing.Point(12, 227)
        Me.lblOrganizer.Name = "lblOrganizer"
        Me.lblOrganizer.Size = New System.Drawing.Size(92, 20)
        Me.lblOrganizer.TabIndex = 29
        Me.lblOrganizer.Text = "Organizer:"
        '
        'Organizer
        '
        Me.Organizer.AutoSize = True
        Me.Organizer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Organizer.Location = New System.Drawing.Point(122, 227)
        Me.Organizer.Name = "Organizer"
        Me.Organizer.Size = New System.Drawing.Size(0, 20)
        Me.Organizer.TabIndex = 30
        '
        'lblCompetitionType
        '
        Me.lblCompetitionType.AutoSize = True
        Me.lblCompetitionType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompetitionType.Location = New System.Drawing.Point(291, 227)
        Me.lblCompetitionType.Name = "lblCompetitionType"
        Me.lblCompetitionType.Size = New System.Drawing.Size(153, 20)
        Me.lblCompetitionType.TabIndex = 31
        Me.lblCompetitionType.Text = "Competition Type:"
        '
        'CompetitionType
        '
        Me.CompetitionType.AutoSize = True
        Me.CompetitionType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompetitionType.Location = New System.Drawing.Point(489, 227)
        Me.CompetitionType.Name = "CompetitionType"
        Me.CompetitionType.Size = New System.Drawing.Size(0, 20)
        Me.CompetitionType.TabIndex = 32
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'fffOpened
        '
        Me.fffOpened.AutoSize = True
        Me.fffOpened.Location = New System.Drawing.Point(123, 291)
        Me.fffOpened.Name = "fffOpened"
        Me.fffOpened.Size = New System.Drawing.Size(0, 13)
        Me.fffOpened.TabIndex = 33
        '
        'lblAthleteNum
        '
        Me.lblAthleteNum.AutoSize = True
        Me.lblAthleteNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAthleteNum.Location = New System.Drawing.Point(543, 54)
        Me.lblAthleteNum.Name = "lblAthleteNum"
        Me.lblAthleteNum.Size = New System.Drawing.Size(91, 20)
        Me.lblAthleteNum.TabIndex = 34
        Me.lblAthleteNum.Text = "# Athletes"
        '
        'txtAthleteNum
        '
        Me.txtAthleteNum.AutoSize = True
        Me.txtAthleteNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAthleteNum.Location = New System.Drawing.Point(592, 77)
        Me.txtAthleteNum.Name = "txtAthleteNum"
        Me.txtAthleteNum.Size = New System.Drawing.Size(0, 20)
        Me.txtAthleteNum.TabIndex = 35
        Me.txtAthleteNum.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(233, 437)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(349, 22)
        Me.ProgressBar1.TabIndex = 36
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(671, 413)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(115, 74)
        Me.btnExit.TabIndex = 37
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblFileLocation
        '
        Me.lblFileLocation.AutoSize = True
        Me.lblFileLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFileLocation.Location = New System.Drawing.Point(12, 261)
        Me.lblFileLocation.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblFileLocation.Name = "lblFileLocation"
        Me.lblFileLocation.Size = New System.Drawing.Size(140, 20)
        Me.lblFileLocation.TabIndex = 38
        Me.lblFileLocation.Text = "fff File Location:"
        '
        'lblAthleteInfo
        '
        Me.lblAthleteInfo.AutoSize = True
        Me.lblAthleteInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAthleteInfo.Location = New System.Drawing.Point(12, 311)
        Me.lblAthleteInfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblAthleteInfo.Name = "lblAthleteInfo"
        Me.lblAthleteInfo.Size = New System.Drawing.Size(164, 20)
        Me.lblAthleteInfo.TabIndex = 39
        Me.lblAthleteInfo.Text = "Athlete Information"
        '
        'lblDesign
        '
        Me.lblDesign.AutoSize = True
        Me.lblDesign.Location = New System.Drawing.Point(13, 484)
        Me.lblDesign.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblDesign.Name = "lblDesign"
        Me.lblDesign.Size = New System.Drawing.Size(131, 13)
        Me.lblDesign.TabIndex = 40
        Me.lblDesign.Text = "(c) Calleria Software 2007"
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblError.Location = New System.Drawing.Point(667, 54)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(73, 20)
        Me.lblError.TabIndex = 41
        Me.lblError.Text = "# Errors"
        '
        'NumErrors
        '
        Me.NumErrors.AutoSize = True
        Me.NumErrors.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumErrors.Location = New System.Drawing.Point(712, 77)
        Me.NumErrors.Name = "NumErrors"
        Me.NumErrors.Size = New System.Drawing.Size(0, 20)
        Me.NumErrors.TabIndex = 42
        Me.NumErrors.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Conclusion
        '
        Me.Conclusion.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Conclusion.Location = New System.Drawing.Point(575, 255)
        Me.Conclusion.Name = "Conclusion"
        Me.Conclusion.Size = New System.Drawing.Size(211, 76)
        Me.Conclusion.TabIndex = 43
        Me.Conclusion.Text = "OK to Send to CFF"
        Me.Conclusion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOGenderCount
        '
        Me.lblOGenderCount.AutoSize = True
        Me.lblOGenderCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOGenderCount.Location = New System.Drawing.Point(502, 118)
        Me.lblOGenderCount.Name = "lblOGenderCount"
        Me.lblOGenderCount.Size = New System.Drawing.Size(132, 20)
        Me.lblOGenderCount.TabIndex = 44
        Me.lblOGenderCount.Text = "Opp. Gender #:"
        '
        'OGCount
        '
        Me.OGCount.AutoSize = True
        Me.OGCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OGCount.Location = New System.Drawing.Point(751, 118)
        Me.OGCount.Name = "OGCount"
        Me.OGCount.Size = New System.Drawing.Size(0, 20)
        Me.OGCount.TabIndex = 45
        '
        'btnAbout
        '
        Me.btnAbout.Location = New System.Drawing.Point(75, 413)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(47, 55)
        Me.btnAbout.TabIndex = 46
        Me.btnAbout.Text = "About"
        Me.btnAbout.UseVisualStyleBackColor = True
        '
        'lblLanguageEN
        '
        Me.lblLanguageEN.AutoSize = True
        Me.lblLanguageEN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanguageEN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLanguageEN.Location = New System.Drawing.Point(702, 12)
        Me.lblLanguageEN.Name = "lblLanguageEN"
        Me.lblLanguageEN.Size = New System.Drawing.Size(49, 20)
        Me.lblLanguageEN.TabIndex = 47
        Me.lblLanguageEN.Text = "| EN |"
        '
        'lblLanguageFR
        '
        Me.lblLanguageFR.AutoSize = True
        Me.lblLanguageFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLanguageFR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblLanguageFR.Location = New System.Drawing.Point(737, 12)
        Me.lblLanguageFR.Name = "lblLanguageFR"
        Me.lblLanguageFR.Size = New System.Drawing.Size(49, 20)
        Me.lblLanguageFR.TabIndex = 49
        Me.lblLanguageFR.Text = "| FR |"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(826, 506)
        Me.Controls.Add(Me.lblLanguageFR)
        Me.Controls.Add(Me.lblLanguageEN)
        Me.Controls.Add(Me.btnAbout)
        Me.Controls.Add(Me.OGCount)
        Me.Controls.Add(Me.lblOGenderCount)
        Me.Controls.Add(Me.Conclusion)
        Me.Controls.Add(Me.NumErrors)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.lblDesign)
        Me.Controls.Add(Me.lblAthleteInfo)
        Me.Controls.Add(Me.lblFileLocation)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.txtAthleteNum)
        Me.Controls.Add(Me.lblAthleteNum)
        Me.Controls.Add(Me.fffOpened)
        Me.Controls.Add(Me.CompetitionType)
        Me.Controls.Add(Me.lblCompetitionType)
        Me.Controls.Add(Me.Organizer)
        Me.Controls.Add(Me.lblOrganizer)
        Me.Controls.Add(Me.Weapon)
        Me.Controls.Add(Me.lblWeapon)
        Me.Controls.Add(Me.GenderH)
        Me.Controls.Add(Me.lblGenderH)
        Me.Controls.Add(Me.AgeCategory)
        Me.Controls.Add(Me.lblAgeCategory)
        Me.Controls.Add(Me.ShortTitle)
        Me.Controls.Add(Me.lblShortTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblClub)
        Me.Controls.Add(Me.lblCFFLicence)
        Me.Controls.Add(Me.lblCountry)
        Me.Controls.Add(Me.lblGender)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.Rank)
        Me.Controls.Add(Me.Club)
        Me.Controls.Add(Me.CFFLicence)
        Me.Controls.Add(Me.Country)
        Me.Controls.Add(Me.Gender)
        Me.Controls.Add(Me.LastName)
        Me.Controls.Add(Me.FirstName)
        Me.Controls.Add(Me.lblCompetition)
        Me.Controls.Add(Me.lblDateFormat)
        Me.Controls.Add(Me.CompetitionTitleLong)
        Me.Controls.Add(Me.CompetitionDate)
        Me.Controls.Add(Me.btnGetfff)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Main"
        Me.Text = "Check fff File Integrity"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGetfff As System.Windows.Forms.Button
    Friend WithEvents CompetitionTitleLong As System.Windows.Forms.Label
    Friend WithEvents CompetitionDate As System.Windows.Forms.Label
    Friend WithEvents lblCompetition As System.Windows.Forms.Label
    Friend WithEvents lblDateFormat As System.Windows.Forms.Label
    Friend WithEvents FirstName As System.Windows.Forms.Label
    Friend WithEvents LastName As System.Windows.Forms.Label
    Friend WithEvents Gender As System.Windows.Forms.Label
    Friend WithEvents Country As System.Windows.Forms.Label
    Friend WithEvents CFFLicence As System.Windows.Forms.Label
    Friend WithEvents Club As System.Windows.Forms.Label
    Friend WithEvents Rank As System.Windows.Forms.Label
    Friend WithEvents lblRank As System.Windows.Forms.Label
    Friend WithEvents lblClub As System.Windows.Forms.Label
    Friend WithEvents lblCFFLicence As System.Windows.Forms.Label
    Friend WithEvents lblCountry As System.Windows.Forms.Label
    Friend WithEvents lblGender As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblShortTitle As System.Windows.Forms.Label
    Friend WithEvents ShortTitle As System.Windows.Forms.Label
    Friend WithEvents lblAgeCategory As System.Windows.Forms.Label
    Friend WithEvents AgeCategory As System.Windows.Forms.Label
    Friend WithEvents lblGenderH As System.Windows.Forms.Label
    Friend WithEvents GenderH As System.Windows.Forms.Label
    Friend WithEvents lblWeapon As System.Windows.Forms.Label
    Friend WithEvents Weapon As System.Windows.Forms.Label
    Friend WithEvents lblOrganizer As System.Windows.Forms.Label
    Friend WithEvents Organizer As System.Windows.Forms.Label
    Friend WithEvents lblCompetitionType As System.Windows.Forms.Label
    Friend WithEvents CompetitionType As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fffOpened As System.Windows.Forms.Label
    Friend WithEvents lblAthleteNum As System.Windows.Forms.Label
    Friend WithEvents txtAthleteNum As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblFileLocation As System.Windows.Forms.Label
    Friend WithEvents lblAthleteInfo As System.Windows.Forms.Label
    Friend WithEvents lblDesign As System.Windows.Forms.Label
    Friend WithEvents lblError As System.Windows.Forms.Label
    Friend WithEvents NumErrors As System.Windows.Forms.Label
    Friend WithEvents Conclusion As System.Windows.Forms.Label
    Friend WithEvents lblOGenderCount As System.Windows.Forms.Label
    Friend WithEvents OGCount As System.Windows.Forms.Label
    Friend WithEvents btnAbout As System.Windows.Forms.Button
    Friend WithEvents lblLanguageEN As System.Windows.Forms.Label
    Friend WithEvents lblLanguageFR As System.Windows.Forms.Label

End Class
