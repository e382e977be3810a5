''' <summary>One test a job, through the form Main as the program joins it.</summary>
Public Class JobTests
    ''' <summary>
    ''' The year comes from today so that the header date stays within the range the date check
    ''' accepts; RuleTests shows that a year two ahead of today's is refused.
    ''' </summary>
    Friend Shared ReadOnly Year As String = Today.Year.ToString()
    ''' <summary>
    ''' Marker is the first line of a good file. A wrong first field stops the whole check, and the
    ''' fourth and fifth fields are read back as Organizer and CompetitionType.
    ''' </summary>
    Friend Shared ReadOnly Marker As String = "FFF;WIN;competition;Club Escrime;individuel"
    ''' <summary>
    ''' Header is the second line: date, weapon, gender, age category, long title and short title,
    ''' in the order the good-file test reads them back.
    ''' </summary>
    Friend Shared ReadOnly Header As String = "14/03/" & Year & ";epee;M;senior;Open de Printemps;OPEN"

    ''' <summary>
    ''' The caller owns the shown form and disposes it through Using, except ExitTest, which leaves
    ''' the closing to the Exit button.
    ''' </summary>
    Friend Shared Function ShowMain() As Main
        Dim form As New Main
        form.Show()
        Return form
    End Function

    ''' <summary>
    ''' Label has no PerformClick, so the protected Control.OnClick is invoked by reflection to
    ''' raise Click as a user's click would.
    ''' </summary>
    Private Shared Sub ClickLabel(ByVal label As Label)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(label, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Start_ShowsMainInEnglish()
        Dim app As New Global.WindowsApplication1.My.MyApplication
        Dim appType As Type = GetType(Global.WindowsApplication1.My.MyApplication)
        ' The protected OnCreateMainForm and MainForm are reached by reflection, so the form
        ' checked is the one the program itself starts with rather than a separately built Main.
        appType.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using form As Main = CType(appType.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Main)
            form.Show()
            Assert.Equal("Check fff File Integrity", form.Text)
            Assert.Equal("Click for fff", form.btnGetfff.Text)
            Assert.Equal("Athlete Info:", form.lblAthleteInfo.Text)
            ' Conclusion stays hidden until a file has been checked.
            Assert.False(form.Conclusion.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFile_GoodFile_IsOkToSend()
        ' Every row is Canadian, has a licence in C0n-nnn format and has a club, so no row gives
        ' an error.
        Dim path As String = Modals.WriteFff(Marker, Header,
            "SMITH;John;;M;CAN;;;;;;C01-234;;CEM;;;1",
            "ROY;Paul;;M;CAN;;;;;;C02-345;;CEM;;;2",
            "LEE;Sam;;M;CAN;;;;;;C03-456;;CEQ;;;3")
        ' Modals is created before the click so that its timer is already running to answer the
        ' file dialog the click opens modally; disposing it also deletes the written file.
        Using form As Main = ShowMain(), boxes As New Modals(path)
            form.btnGetfff.PerformClick()
            ' Only the dialog's title is noted, so a good file raises no message box at all.
            Assert.Equal({"Open EnGuarde fff file"}, boxes.Titles)
            Assert.Equal(path, form.fffOpened.Text)
            Assert.Equal("3", form.txtAthleteNum.Text)
            Assert.Equal("0", form.NumErrors.Text)
            Assert.Equal({"14/03/" & Year, "epee", "M", "senior", "Open de Printemps", "OPEN", "Club Escrime", "individuel"},
                         {form.CompetitionDate.Text, form.Weapon.Text, form.GenderH.Text, form.AgeCategory.Text,
                          form.CompetitionTitleLong.Text, form.ShortTitle.Text, form.Organizer.Text, form.CompetitionType.Text})
            ' The athlete fields hold the last row read, so the third athlete's values remain
            ' after the check.
            Assert.Equal({"Sam", "LEE", "C03-456", "CEQ", "3"},
                         {form.FirstName.Text, form.LastName.Text, form.CFFLicence.Text, form.Club.Text, form.Rank.Text})
            Assert.True(form.Conclusion.Visible)
            Assert.Equal(Color.Green, form.Conclusion.BackColor)
            Assert.Equal("OK to Send to CFF", form.Conclusion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFile_BadHeaderAndRows_CountsEachError()
        ' Header: all eight fields fail (the date once, for day and month together): 8.
        ' Row 1: no first name, no last name, a Canadian without licence, no club: 4.
        ' Row 2: gender Z, no country, licence in the wrong format: 3.
        ' Row 3: a non-Canadian without licence: information only, no error.
        Dim path As String = Modals.WriteFff("FFF;WIN;competition;;team",
            "32/13/" & Year & ";baton;X;minime;;",
            ";;;M;CAN;;;;;;;;;;;1",
            "DOE;Jane;;Z;;;;;;;C1-23;;CEM;;;2",
            "ROSSI;Marco;;M;ITA;;;;;;;;CSI;;;3")
        Using form As Main = ShowMain(), boxes As New Modals(path)
            form.btnGetfff.PerformClick()
            Assert.Equal({"Open EnGuarde fff file",
                          "Date Error", "Date Error", "Competition Date Format", "No Competition Title Found",
                          "No Short Competition Title Found", "Error in Age Category", "Error in Weapon Definition",
                          "No Organizer Found", "Error in Competition Type", "Error in Gender Definition",
                          "Error in Name", "Error in Name", "Error in CFF Licence", "Error in Club",
                          "Error in Athlete Gender", "Error in Country", "Information Only",
                          "Information Only"}, boxes.Titles)
            ' The sum is 8 + 4 + 3 = 15, so the Information Only boxes add nothing to the error
            ' count.
            Assert.Equal("15", form.NumErrors.Text)
            Assert.Equal("3", form.txtAthleteNum.Text)
            Assert.Equal(Color.Red, form.Weapon.BackColor)
            ' Country shows the last row's value, ITA, which CheckCountry answers with 2, shown in
            ' yellow rather than red.
            Assert.Equal(Color.Yellow, form.Country.BackColor)
            Assert.Equal(Color.Red, form.Conclusion.BackColor)
            Assert.Equal("Correct BEFORE submission", form.Conclusion.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFile_WrongMarker_StopsWithOneError()
        ' Only the first field differs from Marker, and that alone stops the check.
        Dim path As String = Modals.WriteFff("XYZ;WIN;competition;Club Escrime;individuel", Header)
        Using form As Main = ShowMain(), boxes As New Modals(path)
            form.btnGetfff.PerformClick()
            Assert.Equal({"Open EnGuarde fff file", "EnGuarde FFF File"}, boxes.Titles)
            Assert.Equal("1", form.NumErrors.Text)
            ' An empty Weapon shows that the header line was never read after the marker failed.
            Assert.Equal("", form.Weapon.Text)
            Assert.False(form.Conclusion.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFile_ShortLines_AreReportedAndSkipped()
        ' A first line of one field skips line 2; an athlete row of two fields is skipped itself.
        Dim path As String = Modals.WriteFff("FFF", Header, "SHORT;Row",
            "LEE;Sam;;M;CAN;;;;;;C03-456;;CEQ;;;3")
        Using form As Main = ShowMain(), boxes As New Modals(path)
            form.btnGetfff.PerformClick()
            ' Boxes shown without a title carry the program's name; there is one for each short
            ' line.
            Assert.Equal({"Open EnGuarde fff file", "WindowsApplication1", "WindowsApplication1"}, boxes.Titles)
            Assert.Equal("2", form.NumErrors.Text)
            ' The good row after the short ones is still read and shown.
            Assert.Equal({"Sam", "CEQ"}, {form.FirstName.Text, form.Club.Text})
            Assert.Equal(Color.Red, form.Conclusion.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CheckFile_Cancel_ReadsNothing()
        ' With no path given, Modals presses Cancel in the file dialog.
        Using form As Main = ShowMain(), boxes As New Modals()
            form.btnGetfff.PerformClick()
            Assert.Equal({"Open EnGuarde fff file"}, boxes.Titles)
            ' After a cancel, no file name or athlete count is filled in.
            Assert.Equal("", form.fffOpened.Text)
            Assert.Equal("", form.txtAthleteNum.Text)
            Assert.False(form.Conclusion.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Language_FrenchThenEnglish()
        Using form As Main = ShowMain(), boxes As New Modals()
            Try
                ClickLabel(form.lblLanguageFR)
                Assert.Equal("Cliquez pour fff", form.btnGetfff.Text)
                Assert.Equal("Quitter", form.btnExit.Text)
                ' The dialog opened while French is active is noted with its French title.
                form.btnGetfff.PerformClick()
                ClickLabel(form.lblLanguageEN)
                Assert.Equal("Click for fff", form.btnGetfff.Text)
                Assert.Equal("Exit", form.btnExit.Text)
                form.btnGetfff.PerformClick()
                Assert.Equal({"Ouvrir fichier fff EnGarde", "Open EnGuarde fff file"}, boxes.Titles)
            Finally
                ' The language is kept in My.Settings, so it is reset here even when an assertion
                ' fails; otherwise later tests, which expect English titles, would run in French.
                Global.WindowsApplication1.My.Settings.Language = "EN"
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsInformation()
        Using form As Main = ShowMain(), boxes As New Modals()
            form.btnAbout.PerformClick()
            ' Modals closes the About box and notes its title.
            Assert.Equal({"Information"}, boxes.Titles)
        End Using
    End Sub
End Class

''' <summary>
''' As a class of its own, this test forms its own xUnit collection, which ExitLast can order after
''' every other.
''' </summary>
Public Class ExitTest
    <Fact>
    Public Sub Exit_ClosesTheProgram()
        Dim form As Main = JobTests.ShowMain()
        ' The form is not in a Using block because Exit is expected to close and dispose it.
        form.btnExit.PerformClick()
        Assert.True(form.IsDisposed)
        ' No form is left open after Exit.
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub
End Class
