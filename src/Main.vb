Imports System.IO

Public Class Main
    ''' <summary>
    ''' Path of the file picked in the last confirmed dialog; both parser passes open the file by
    ''' this name.
    ''' </summary>
    Dim fffFile As String
    ''' <summary>
    ''' Running total of problems for the current run. ClearGUI sets it back to 0, and malformed or
    ''' short lines, red boxes, licence warnings and extra opposite-gender athletes each add 1. Only
    ''' a total still at 0 when the file ends gives the green verdict.
    ''' </summary>
    Dim ErrorCount As Integer
    ''' <summary>
    ''' Number of athletes whose gender text differs from the competition gender; the click handler
    ''' resets it to 0 at the start of each run.
    ''' </summary>
    Dim OppositeGenderCount As Integer
    ''' <summary>
    ''' True until the mixed-gender warning has been shown in the current run, so that message
    ''' appears at most once per file.
    ''' </summary>
    Dim msgDisplay As Boolean
    'Competition Errors
    Dim Conclusion1 As String
    ''' <summary>
    ''' Conclusion1 and Conclusion2 hold the green and red verdict texts; like every msg field here,
    ''' only setLanguage fills them.
    ''' </summary>
    Dim Conclusion2 As String
    Dim msg1 As String
    Dim msg2 As String
    Dim msg3 As String
    Dim msg4 As String
    'Athlete Errors
    Dim msg5 As String
    Dim msg6 As String
    Dim msg7 As String
    Dim msg8 As String
    Dim msg9 As String
    Dim msg10 As String
    Dim msg11 As String
    Dim msg12 As String
    Dim msg13 As String
    Dim msg14 As String
    Dim msg15 As String
    Dim msg16 As String
    Dim msg17 As String
    Dim msg18 As String
    Dim msg19 As String
    Dim msg20 As String
    Dim msg21 As String
    Dim msg22 As String
    Dim msg23 As String
    Dim msg24 As String
    Dim msg25 As String
    
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The verdict banner stays hidden until a file has been read to its end.
        Conclusion.Visible = False
        ' Fills the message fields before the first click, since the handler uses them as dialog
        ' titles and texts.
        setLanguage()
    End Sub

    ''' <summary>
    ''' Runs one full check of a chosen file: clear the form, ask for the path, count lines, then
    ''' read the file again and route each line by its position. Every problem is shown in a
    ''' coloured box and counted. Most athlete problems also raise a message box that blocks until
    ''' dismissed, so a file with many bad athletes needs many clicks to get through.
    ''' </summary>
    Public Sub btnGetfff_Click( _
         ByVal sender As System.Object, _
         ByVal e As System.EventArgs) Handles btnGetfff.Click

        ' Initialize state
        Dim dataLine As String
        Dim expandedDataLine As String
        Dim dataArray() As String
        Dim expandedCompDataLine As String
        Dim compDataArray() As String

        'Competition Checks
        Dim CheckGenderTemp As Integer
        ' Most checks are acted on only when they return 1; the country and licence checks also
        ' act on a result of 2.
        Dim CheckCompDateTemp As Integer
        Dim CheckCompTitleTemp As Integer
        Dim CheckCompShortTitleTemp As Integer
        Dim CheckCompAgeCatTemp As Integer
        Dim CheckCompWeaponTemp As Integer
        Dim CheckCompOrganizerTemp As Integer
        Dim CheckCompCompTypeTemp As Integer

        'Athlete Checks
        Dim CheckAthFirstNameTemp As Integer
        Dim CheckAthLastNameTemp As Integer
        Dim CheckAthGenderTemp As Integer
        Dim CheckAthCountryTemp As Integer
        Dim CheckAthCFFLicenceTemp As Integer
        Dim CheckAthClubTemp As Integer

        'Clear Competition GUI elements
        ClearGUI()
        Conclusion.Visible = False
        ' ClearGUI has already zeroed ErrorCount and reset the competition colours and msgDisplay.
        ' The opposite-gender count is not part of ClearGUI, so it is reset here.
        OppositeGenderCount = 0
        msgDisplay = True
        ProgressBar1.Value = 0
        ' The filter offers .fff files first and all files second, so a file of any extension can
        ' still be picked and is then judged by its first field.
        OpenFileDialog1.Filter = "EnGuarde files (*.fff) |*.fff|All files (*.*)|*.*"
        OpenFileDialog1.Title = msg1

        ' Cancelling leaves the form cleared by ClearGUI and the verdict hidden.
        If OpenFileDialog1.ShowDialog() <> DialogResult.Cancel Then
            fffOpened.Text = OpenFileDialog1.FileName
            fffFile = OpenFileDialog1.FileName

            ProgressBar1.Value = 2
            Dim iAthleteCount As Integer 'Line counter and # of athletes in FFF file
            Dim iLineCount As Integer 'Line counter

            'count number of athletes in file
            iAthleteCount = 0
            ' Counting pass: each line is read and thrown away only to learn how many lines the
            ' file has.
            Using athleteCounter As New Microsoft.VisualBasic.FileIO.TextFieldParser(fffFile)
                'Parse fff file and initiate handler if error is found
                athleteCounter.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                athleteCounter.SetDelimiters(",", ";")
                ' Loop through all fields in the file. 
                While Not athleteCounter.EndOfData
                    ' The line is counted before it is read, so a malformed line still counts
                    ' toward the total.
                    iAthleteCount = iAthleteCount + 1
                    Try
                        athleteCounter.ReadLine()
                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & msg2)
                        ' These errors go into the same ErrorCount that the second pass then adds
                        ' to.
                        ErrorCount = ErrorCount + 1
                        NumErrors.Text = ErrorCount.ToString
                    End Try
                End While

            End Using

            Dim athleteCount As Integer 'number of athletes (no comp header rows)
            ' The first two lines are the header and the competition line, so a 12-line file gives
            ' 10 athletes. A file with only one line gives -1, and an empty file gives -2.
            athleteCount = iAthleteCount - 2

            txtAthleteNum.Text = athleteCount.ToString
            ProgressBar1.Value = 5

            ' Second pass over the same file; iLineCount decides whether a line is the header, the
            ' competition line or an athlete.
            Using MyFileReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(fffFile)
                'Parse fff file and initiate handler if error is found
                MyFileReader.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                MyFileReader.SetDelimiters(",", ";")

                iLineCount = 0
                dataLine = ""

                ' Loop through all fields in the file. 
                ' If any lines are corrupt, report an error and continue parsing. 
                While Not MyFileReader.EndOfData
                    iLineCount = iLineCount + 1
                    ProgressBar1.Value = (iLineCount / (athleteCount + 5)) * 100

                    Try
                        ' ReadLine returns the raw text, so the delimiters set on the parser play
                        ' no part here. Semicolons become commas and the text is split by hand,
                        ' which does not treat quoted fields specially.
                        If iLineCount = 1 Then
                            dataLine = MyFileReader.ReadLine()
                            expandedDataLine = Replace(dataLine, ";", ",")
                            dataArray = Split(expandedDataLine, ",")

                            ' Only a first field equal to FFF lets the run go on. Anything else
                            ' zeroes the bar and leaves the handler; leaving by Exit Sub still
                            ' closes the parser, and the verdict stays hidden.
                            Select Case (dataArray(0))
                                Case "FFF"
                                Case Else
                                    MsgBox(msg3, MsgBoxStyle.OkOnly, msg4)
                                    ErrorCount = ErrorCount + 1
                                    NumErrors.Text = ErrorCount.ToString
                                    ProgressBar1.Value = 0
                                    Exit Sub
                            End Select

                        End If

                        If iLineCount = 2 Then
                            dataLine = MyFileReader.ReadLine()
                            expandedCompDataLine = Replace(dataLine, ";", ",")
                            compDataArray = Split(expandedCompDataLine, ",")

                            ' The competition line needs at least six fields: 0 date, 1 weapon, 2
                            ' gender, 3 age category, 4 long title, 5 short title.
                            CompetitionDate.Text = compDataArray(0)
                            CompetitionTitleLong.Text = compDataArray(4)
                            ShortTitle.Text = compDataArray(5)
                            AgeCategory.Text = compDataArray(3)
                            Weapon.Text = compDataArray(1)
                            Organizer.Text = dataArray(3)
                            CompetitionType.Text = dataArray(4)
                            ' GenderH is kept on screen because every athlete line is later
                            ' compared with it.
                            GenderH.Text = compDataArray(2)

                            'Check Competition Criteria
                            CheckCompDateTemp = CheckDate(CompetitionDate.Text)
                            ' All eight checks run before any box is coloured, so one bad field
                            ' does not stop the others from being tested.
                            CheckCompTitleTemp = CheckTitle(CompetitionTitleLong.Text)
                            CheckCompShortTitleTemp = CheckShortTitle(ShortTitle.Text)
                            CheckCompAgeCatTemp = CheckAgeCategory(AgeCategory.Text)
                            CheckCompWeaponTemp = CheckWeapon(Weapon.Text)
                            CheckCompOrganizerTemp = CheckOrganizer(Organizer.Text)
                            CheckCompCompTypeTemp = CheckCompetitionType(CompetitionType.Text)
                            CheckGenderTemp = CheckGender(GenderH.Text)

                            'If results of the Check subroutines is 1 (problem found, then set rectangle to red)
                            'Competition Checks
                            If CheckCompDateTemp = 1 Then
                                ' Each flagged competition field adds exactly one error, so this
                                ' line can add at most eight.
                                CompetitionDate.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompTitleTemp = 1 Then
                                CompetitionTitleLong.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompShortTitleTemp = 1 Then
                                ShortTitle.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompAgeCatTemp = 1 Then
                                AgeCategory.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompWeaponTemp = 1 Then
                                Weapon.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompOrganizerTemp = 1 Then
                                Organizer.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckCompCompTypeTemp = 1 Then
                                CompetitionType.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If
                            If CheckGenderTemp = 1 Then
                                GenderH.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If

                        End If

                        'Athlete Information
                        If iLineCount > 2 Then
                            ' ClearGUI does not reset the athlete box colours; this call at each
                            ' athlete line does. A coloured box therefore always refers to the
                            ' athlete now shown.
                            clearAthleteGUI() 'clear boxes used to show bad fields for athlete

                            dataLine = MyFileReader.ReadLine()
                            expandedDataLine = Replace(dataLine, ";", ",")
                            dataArray = Split(expandedDataLine, ",")

                            ' Fields are read in the order 1, 0, 3, 4, 10, 12, 15. A line with
                            ' fewer than 16 fields throws part way through: the boxes already
                            ' filled keep their values, and none of this athlete's checks run.
                            FirstName.Text = dataArray(1)
                            LastName.Text = dataArray(0)
                            Gender.Text = dataArray(3)
                            Country.Text = dataArray(4)
                            CFFLicence.Text = dataArray(10)
                            Club.Text = dataArray(12)
                            ' Rank is only displayed; no check is made on it.
                            Rank.Text = dataArray(15)

                            'Athlete Checks
                            CheckAthFirstNameTemp = CheckFirstName(FirstName.Text)
                            If CheckAthFirstNameTemp = 1 Then
                                FirstName.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg5, MsgBoxStyle.OkOnly, msg6)
                            End If

                            CheckAthLastNameTemp = CheckLastName(LastName.Text)
                            If CheckAthLastNameTemp = 1 Then
                                LastName.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg7, MsgBoxStyle.OkOnly, msg6)
                            End If

                            ' The athlete gender uses its own check, CheckAthGender, separate from
                            ' the competition's CheckGender.
                            CheckAthGenderTemp = CheckAthGender(Gender.Text)
                            If CheckAthGenderTemp = 1 Then
                                Gender.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg8, MsgBoxStyle.OkOnly, msg9)
                            End If

                            CheckAthCountryTemp = CheckCountry(Country.Text)
                            'Note - if Country = CAN then Application will require a CFF Licence - Otherwise not
                            If CheckAthCountryTemp = 1 Then
                                Country.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg10, MsgBoxStyle.OkOnly, msg11)
                            ElseIf CheckAthCountryTemp = 2 Then
                                ' A country result of 2 is only a notice: the box turns yellow and
                                ' ErrorCount is left alone.
                                Country.BackColor = Color.Yellow
                                MsgBox(msg12, MsgBoxStyle.Information, msg13)
                            End If

                            CheckAthCFFLicenceTemp = CheckCFFLicence(CFFLicence.Text)
                            ' The licence is judged only when the country result is 0 or 1. For an
                            ' athlete whose country check returned 2, any licence result is
                            ' ignored and the box keeps its reset colour.
                            If CheckAthCFFLicenceTemp = 1 And (CheckAthCountryTemp = 0 Or CheckAthCountryTemp = 1) Then
                                CFFLicence.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg14, MsgBoxStyle.OkOnly, msg15)
                            ElseIf CheckAthCFFLicenceTemp = 2 And (CheckAthCountryTemp = 0 Or CheckAthCountryTemp = 1) Then
                                ' Unlike the country notice, a licence result of 2 shows an
                                ' information box and still adds one to ErrorCount.
                                CFFLicence.BackColor = Color.Yellow
                                MsgBox(msg16, MsgBoxStyle.Information, msg13)
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                            End If

                            ' The club result is judged on its own, whatever the country and
                            ' licence checks returned.
                            CheckAthClubTemp = CheckClub(Club.Text)
                            If CheckAthClubTemp = 1 Then
                                Club.BackColor = Color.Red
                                ErrorCount = ErrorCount + 1
                                NumErrors.Text = ErrorCount.ToString
                                MsgBox(msg17, MsgBoxStyle.OkOnly, msg18)
                            End If

                            'Count athletes whose gender differs from the competition gender
                            If Gender.Text <> GenderH.Text Then
                                ' This is a plain comparison of the two displayed texts, so the
                                ' athlete and competition genders must be written the same way to
                                ' count as equal.
                                OppositeGenderCount = OppositeGenderCount + 1
                                OGCount.Text = OppositeGenderCount.ToString
                                ' Every opposite-gender athlete after the fifth adds an error.
                                ' With 8 of them, ErrorCount grows by 3, while the message below
                                ' appears only once.
                                If OppositeGenderCount > 5 Then
                                    ErrorCount = ErrorCount + 1
                                    NumErrors.Text = ErrorCount.ToString
                                End If

                            End If
                            ' Testing for exactly 6 together with msgDisplay shows the warning at
                            ' the sixth such athlete only. The count box then stays red until the
                            ' next ClearGUI.
                            If OppositeGenderCount = 6 And msgDisplay = True Then
                                OGCount.BackColor = Color.Red
                                MsgBox(msg19, MsgBoxStyle.OkOnly, msg20)
                                msgDisplay = False
                            End If
                        End If

                    Catch ex As Microsoft.VisualBasic.FileIO.MalformedLineException
                        MsgBox("Line " & ex.Message & msg2)
                        ' Neither handler leaves the loop, so one bad line does not stop the
                        ' remaining athletes from being checked.
                        ErrorCount = ErrorCount + 1
                        NumErrors.Text = ErrorCount.ToString
                    Catch ex As IndexOutOfRangeException
                        ' A line with too few fields is reported, counted and skipped.
                        MsgBox("Line " & iLineCount & " " & msg2)
                        ' The line is reported by its position, iLineCount, since this exception
                        ' carries no line details.
                        ErrorCount = ErrorCount + 1
                        NumErrors.Text = ErrorCount.ToString
                    End Try
                End While


            End Using

            ' This is reached only when the loop runs to end of data; leaving early for a wrong
            ' file type never shows the banner.
            Conclusion.Visible = True
            If ErrorCount = 0 Then
                Conclusion.BackColor = Color.Green
                Conclusion.Text = Conclusion1
            Else
                Conclusion.BackColor = Color.Red
                Conclusion.Text = Conclusion2

            End If

            ' Set here because the in-loop formula always stays below 100.
            ProgressBar1.Value = 100

        End If
    End Sub

    Public Sub DisplayCompetitionHeaderLines()

    End Sub

    ''' <summary>
    ''' Returns the form to its empty state for a new run: every text box, the competition and count
    ''' box colours, the one-time message flag and ErrorCount. Athlete box colours are left to
    ''' clearAthleteGUI.
    ''' </summary>
    Public Sub ClearGUI()
        CompetitionDate.Text = ""
        CompetitionTitleLong.Text = ""
        ShortTitle.Text = ""
        AgeCategory.Text = ""
        Weapon.Text = ""
        Organizer.Text = ""
        CompetitionType.Text = ""

        FirstName.Text = ""
        LastName.Text = ""
        GenderH.Text = ""
        Gender.Text = ""
        Country.Text = ""
        CFFLicence.Text = ""
        Club.Text = ""
        Rank.Text = ""
        OGCount.Text = ""
        txtAthleteNum.Text = ""
        fffOpened.Text = ""

        ' Re-arms the mixed-gender warning so the next file can show it again.
        msgDisplay = True

        'Clear the Backcolors (which will be red for incorrect values)
        Weapon.BackColor = SystemColors.Control
        GenderH.BackColor = SystemColors.Control
        CompetitionType.BackColor = SystemColors.Control
        AgeCategory.BackColor = SystemColors.Control
        CompetitionTitleLong.BackColor = SystemColors.Control
        ShortTitle.BackColor = SystemColors.Control
        Organizer.BackColor = SystemColors.Control
        CompetitionDate.BackColor = SystemColors.Control
        OGCount.BackColor = SystemColors.Control

        'Clear Error Count
        ErrorCount = 0
        ' Shows the reset total at once, so a cancelled dialog leaves 0 on screen.
        NumErrors.Text = ErrorCount.ToString

    End Sub

    ''' <summary>
    ''' Resets only the six athlete boxes a check can colour; Rank is never coloured.
    ''' </summary>
    Public Sub clearAthleteGUI()
        FirstName.BackColor = SystemColors.Control
        LastName.BackColor = SystemColors.Control
        Gender.BackColor = SystemColors.Control
        Country.BackColor = SystemColors.Control
        CFFLicence.BackColor = SystemColors.Control
        Club.BackColor = SystemColors.Control
    End Sub

    Private Sub FileSystemWatcher1_Changed(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs)
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Shows the disclaimer built from msg21 to msg25, so it is in whichever language setLanguage
    ''' last set.
    ''' </summary>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click
        ' vbCr breaks the lines; the doubled one leaves a blank line before msg24.
        MsgBox(msg21 & vbCr & msg22 & vbCr & _
               msg23 & vbCr & vbCr & msg24 _
               , MsgBoxStyle.OkOnly, msg25)


    End Sub

    Private Sub lblLanguageEN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLanguageEN.Click
        ' Stores the choice in application settings and relabels the form at once. Texts already
        ' shown, such as the verdict, change only on the next run.
        My.Settings.Language = "EN"
        setLanguage()
    End Sub

    Private Sub lblLanguageFR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLanguageFR.Click
        ' Same as the English handler; the stored value must match the "FR" test in setLanguage
        ' exactly.
        My.Settings.Language = "FR"
        setLanguage()
    End Sub

    ''' <summary>
    ''' Rewrites every button, label and message field for the language in My.Settings.Language.
    ''' Only EN and FR are handled; any other value leaves all of them as they were, which on first
    ''' load means the message fields are still unset.
    ''' </summary>
    Private Sub setLanguage()

        If My.Settings.Language = "EN" Then
            'Buttons
            btnExit.Text = "Exit"
            btnAbout.Text = "About"
            btnGetfff.Text = "Click for fff"


            'Initialize Variables - English
            Conclusion1 = "OK to Send to CFF"
            Conclusion2 = "Correct BEFORE submission"
            msg1 = "Open EnGuarde fff file"
            ' msg2 follows the line details in the parse-error message, which is why it starts in
            ' lower case.
            msg2 = "is not valid and will be skipped."
            msg3 = "Incorrect file type - Stopping"
            msg4 = "EnGuarde FFF File"
            msg5 = "First Name MUST contain a value"
            msg6 = "Error in Name"
            msg7 = "Last Name MUST contain a value"
            msg8 = "Gender must contain 'M' or 'F' - case sensitive"
            msg9 = "Error in Athlete Gender"
            msg10 = "Country must contain a value"
            msg11 = "Error in Country"
            msg12 = "Non-Canadian Athlete found: "
            msg13 = "Information Only"
            msg14 = "CFF Licence Number is MANDATORY"
            msg15 = "Error in CFF Licence"
            ' The format named here is only message text; whether a licence gets result 2 is
            ' decided by CheckCFFLicence.
            msg16 = "Licence Number is incorrect Canadian format (C0n-nnn)"
            msg17 = "Club MUST contain a value"
            msg18 = "Error in Club"
            msg19 = "Too Many Athletes of Opposite Gender in Competition"
            msg20 = "Mixed Gender problem"
            msg21 = "This utility checks the syntax for the fff file for compliance to CFF ranking criteria."
            msg22 = "The validity of athletes, their licences, the competition and its sanction is not checked."
            msg23 = "Many fields are checked only for a value, not the correctness of the value."
            msg24 = "The CFF assumes no liability from any assumptions made by the user or any errors in programming."
            msg25 = "Information"

            'Labels
            lblCompetition.Text = "Competition:"
            lblShortTitle.Text = "Short Title:"
            lblGenderH.Text = "Gender:"
            lblWeapon.Text = "Weapon:"
            lblAthleteNum.Text = "# Athletes"
            lblError.Text = "# Errors"
            lblOGenderCount.Text = "Opp. Gender #:"
            lblDateFormat.Text = "Date (dd/mm/yyyy):"
            lblAgeCategory.Text = "Age Category:"
            lblOrganizer.Text = "Organizer:"
            lblCompetitionType.Text = "Competition Type:"
            lblFileLocation.Text = "fff File Location:"
            lblAthleteInfo.Text = "Athlete Info:"
            lblFirstName.Text = "First Name"
            lblLastName.Text = "Last name"
            lblGender.Text = "Gender"
            lblCountry.Text = "Country"
            lblCFFLicence.Text = "CFF Licence"
            lblClub.Text = "Club"
            lblRank.Text = "Rank"

        End If


        '==================================================
        ' French
        '==================================================
        If My.Settings.Language = "FR" Then
            'Buttons
            btnExit.Text = "Quitter"
            btnAbout.Text = "À propos"
            btnGetfff.Text = "Cliquez pour fff"


            'Initialize Variables - French
            Conclusion1 = "CORRECT pour envoyer de FCE"
            Conclusion2 = "Corriger AVANT soumission"
            msg1 = "Ouvrir fichier fff EnGarde"
            msg2 = "invalide, sera ignoré"
            msg3 = "Erreur de type de fichier - Arrêt"
            msg4 = "Fichier fff EnGarde"
            msg5 = "Prénom OBLIGATOIRE"
            msg6 = "Erreur de nom"
            msg7 = "Nom OBLIGATOIRE"
            msg8 = "Sexe doit être 'M' ou 'F' - distingue minuscules et majuscules"
            msg9 = "Erreur de sexe d'athlèt"
            msg10 = "Pays OBLIGATOIRE"
            msg11 = "Erreur de pays"
            msg12 = "Athlète étranger trouvé : "
            msg13 = "Information seulement"
            msg14 = "Numéro de licence FCE OBLIGATOIRE"
            msg15 = "Erreur de licence FCE"
            msg16 = "Format canadien erroné de numéro de licence (C0n-nnn)"
            msg17 = "Club OBLIGATOIRE"
            msg18 = "Erreur de club"
            msg19 = "Trop d'athlète de l'autre sexe dans la compétition"
            msg20 = "Problème de mixité"
            msg21 = "L'utilitaire vérifie si la syntaxe du fichier fff respecte les critères de classement de la FCE."
            msg22 = "Validité non vérifiée des athlètes, licences, compétition et sanction."
            msg23 = "Pour de nombreux champs, la présence de valeur est vérifiée et non son exactitude."
            msg24 = "La FCE n'est responsable ni des suppositions de l'utilisateur, ni des erreurs de programmation."
            msg25 = "Information"


            'Labels
            lblCompetition.Text = "Competition:"
            lblShortTitle.Text = "Titre Reduit:"
            lblGenderH.Text = "Sexe:"
            lblWeapon.Text = "Arme:"
            lblAthleteNum.Text = "Nb d'athlètes"
            lblError.Text = "Nb d'erreurs"
            lblOGenderCount.Text = "Nb d'athlètes de sexe opposé:"
            lblDateFormat.Text = "Date (jj/mm/aaaa):"
            lblAgeCategory.Text = "Categorie:"
            lblOrganizer.Text = "Organisateur:"
            lblCompetitionType.Text = "Type de compétition:"
            lblFileLocation.Text = "Emplacement du fichier fff:"
            lblAthleteInfo.Text = "Les Tireurs:"
            lblFirstName.Text = "Prenom"
            lblLastName.Text = "Nom"
            lblGender.Text = "Sexe"
            lblCountry.Text = "Nation"
            lblCFFLicence.Text = "Licence FCE"
            lblClub.Text = "Club"
            lblRank.Text = "Classement"

        End If

    End Sub
End Class
