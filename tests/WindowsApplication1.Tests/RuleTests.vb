''' <summary>The checking rules that the file check rests on, each group where it can break alone.</summary>
Public Class RuleTests
    <Fact>
    Public Sub CheckDate_TakesDayMonthAndYearNearToday()
        ' The year comes from today because the date check judges the year relative to the current
        ' one.
        Dim year As Integer = Today.Year
        Using boxes As New Modals()
            ' A dd/mm/yyyy date in the current year passes with no box.
            Assert.Equal(0, CheckDate("15/06/" & year))
            Assert.Empty(boxes.Titles)
            Assert.Equal(1, CheckDate(""))
            Assert.Equal(1, CheckDate("32/06/" & year))
            Assert.Equal(1, CheckDate("15/13/" & year))
            Assert.Equal(1, CheckDate("15/06/" & (year + 2)))
            Assert.Equal(1, CheckDate("15-06-" & year))
            ' An empty date gives only "Missing Competition date"; a bad day, month or year gives
            ' "Date Error" then "Competition Date Format"; dashes instead of slashes give only the
            ' format box.
            Assert.Equal({"Missing Competition date",
                          "Date Error", "Competition Date Format",
                          "Date Error", "Competition Date Format",
                          "Date Error", "Competition Date Format",
                          "Competition Date Format"}, boxes.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub HeaderChecks_AcceptTheirValuesOnly()
        Using boxes As New Modals()
            ' Weapon and competition type accept both their French and English words, all in
            ' lowercase.
            For Each accepted As Integer In {CheckWeapon("fleuret"), CheckWeapon("foil"), CheckWeapon("epee"), CheckWeapon("sabre"),
                                             CheckGender("M"), CheckGender("F"),
                                             CheckCompetitionType("individuel"), CheckCompetitionType("individual"),
                                             CheckAgeCategory("veteran"), CheckAgeCategory("senior"), CheckAgeCategory("junior"), CheckAgeCategory("cadet"),
                                             CheckTitle("Open"), CheckShortTitle("O"), CheckOrganizer("Club")}
                Assert.Equal(0, accepted)
            Next
            Assert.Empty(boxes.Titles)
            ' The checks are case sensitive: "Epee" and "m" are refused.
            For Each refused As Integer In {CheckWeapon("Epee"), CheckGender("m"), CheckCompetitionType("equipe"),
                                            CheckAgeCategory("benjamin"), CheckAgeCategory("minime"),
                                            CheckTitle(""), CheckShortTitle(""), CheckOrganizer("")}
                Assert.Equal(1, refused)
            Next
            ' benjamin and minime both return 1 but raise different boxes, benjamin first and then
            ' minime, matching their order in the list.
            Assert.Equal({"Error in Weapon Definition", "Error in Gender Definition", "Error in Competition Type",
                          "Not yet CFF Ranking Ages", "Error in Age Category",
                          "No Competition Title Found", "No Short Competition Title Found", "No Organizer Found"}, boxes.Titles)
        End Using
    End Sub

    <Fact>
    Public Sub AthleteChecks_GiveTheirResults()
        ' The athlete checks show no boxes, so no Modals is needed.
        Assert.Equal({0, 1, 2}, {CheckCountry("CAN"), CheckCountry(""), CheckCountry("USA")})
        ' Like matches the whole string: C11 fails because the second character must be 0, a
        ' lowercase c fails, and a fourth trailing digit fails.
        Assert.Equal({0, 1, 2, 2, 2}, {CheckCFFLicence("C01-234"), CheckCFFLicence(""), CheckCFFLicence("C11-234"),
                                       CheckCFFLicence("c01-234"), CheckCFFLicence("C01-2345")})
        Assert.Equal({0, 1, 0, 1, 0, 1}, {CheckFirstName("Ann"), CheckFirstName(""), CheckLastName("Roy"), CheckLastName(""),
                                          CheckClub("CEM"), CheckClub("")})
        Assert.Equal({0, 0, 1}, {CheckAthGender("M"), CheckAthGender("F"), CheckAthGender("m")})
    End Sub

    <Fact>
    Public Sub OppositeGender_AllowsFive_ThenCountsEachOne()
        ' Seven female athletes are entered under a header whose gender is M.
        Dim lines As New List(Of String) From {JobTests.Marker, JobTests.Header}
        For athlete As Integer = 1 To 7
            lines.Add("ROY;Ann;;F;CAN;;;;;;C01-234;;CEM;;;" & athlete)
        Next
        Dim path As String = Modals.WriteFff(lines.ToArray())
        Using form As Main = JobTests.ShowMain(), boxes As New Modals(path)
            form.btnGetfff.PerformClick()
            ' One Mixed Gender box is raised for the whole file, not one for each athlete.
            Assert.Equal({"Open EnGuarde fff file", "Mixed Gender problem"}, boxes.Titles)
            Assert.Equal("7", form.OGCount.Text)
            ' Five athletes of the opposite gender are allowed, so seven of them give 7 − 5 = 2
            ' errors.
            Assert.Equal("2", form.NumErrors.Text)
            Assert.Equal(Color.Red, form.OGCount.BackColor)
        End Using
    End Sub
End Class
