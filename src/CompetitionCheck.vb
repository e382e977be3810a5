Public Module CompetitionCheck
    ''' <summary>
    ''' Returns 0 when the value equals one of the four accepted weapon words and 1 otherwise. The
    ''' warning box appears only when the language setting is exactly "EN" or "FR", so any other
    ''' setting rejects the value silently with 1.
    ''' </summary>
    Public Function CheckWeapon(ByVal WeaponValue As String) As Integer
        If WeaponValue = "fleuret" Or WeaponValue = "foil" Or WeaponValue = "epee" Or WeaponValue = "sabre" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Weapon can only contain 'fleuret', 'foil', 'epee' or 'sabre' - Case Sensitive", , "Error in Weapon Definition")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Arme ne peut contenir que 'fleuret', 'épée' ou 'sabre' - distingue minuscules et majuscules", , "Erreur dans la définition de l'arme")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Accepts only the single letters M or F. It uses the same 0/1 return convention and the same
    ''' language-gated message as the other checks.
    ''' </summary>
    Public Function CheckGender(ByVal GenderValue As String) As Integer
        If GenderValue = "M" Or GenderValue = "F" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Gender can only contain 'M' or 'F' -Case Sensitive", , "Error in Gender Definition")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Sexe ne peut être que 'M' ou 'F' - distingue minuscules et majuscules", , "Erreur dans la définition du sexe")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Only the two spellings of individual are accepted, so any other competition type returns 1.
    ''' </summary>
    Public Function CheckCompetitionType(ByVal TypeValue As String) As Integer
        If TypeValue = "individuel" Or TypeValue = "individual" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Type can only contain 'individuel' or 'individual' - Case Sensitive", , "Error in Competition Type")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Type de compétition ne peut être que 'individuel'- distingue minuscules et majuscules", , "Erreur de type de compétition")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Sorts the value three ways. The four ranked categories return 0. The three younger
    ''' categories are recognized but still return 1 with a not-ranked notice. Anything else returns
    ''' 1 with the list of allowed values. A caller therefore cannot tell an unranked category from
    ''' a misspelling by the return value alone.
    ''' </summary>
    Public Function CheckAgeCategory(ByVal AgeValue As String) As Integer
        If AgeValue = "veteran" Or AgeValue = "senior" Or AgeValue = "junior" Or AgeValue = "cadet" Then
            Return 0
        ElseIf AgeValue = "benjamin" Or AgeValue = "pupille" Or AgeValue = "poussin" Then
            If My.Settings.Language = "EN" Then
                MsgBox("Age Categories 'benjamin', 'pupille' & 'poussin' are not currently ranked by the CFF", , "Not yet CFF Ranking Ages")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("La FCE ne classe pas encore les catégories 'benjamin', 'pupille' & 'poussin'", , "Catégorie pas encore classée par la FCE")
            End If
            Return 1
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Age Category can only contain 'veteran', 'senior', 'junior' or 'cadet' - Case Sensitive", , "Error in Age Category")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Catégorie d'âge ne peut être que 'vétéran', 'senior', 'junior' ou 'cadet' - distingue minuscules et majuscules", , "Erreur de catégorie d'âge")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Fails only on an empty value. VB string comparison treats Nothing as empty, so a Nothing
    ''' title also returns 1, while a title made only of spaces passes.
    ''' </summary>
    Public Function CheckTitle(ByVal TitleValue As String) As Integer
        If TitleValue <> "" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Title is Blank - Need a Title", , "No Competition Title Found")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Nom de la compétition vide - champ obligatoire", , "Absence de nom de compétition")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Uses the same empty-only rule as CheckTitle, applied to the short title, so Nothing fails
    ''' and whitespace passes.
    ''' </summary>
    Public Function CheckShortTitle(ByVal STitleValue As String) As Integer
        If STitleValue <> "" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Short Title is Blank - Need a Title", , "No Short Competition Title Found")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Nom abrégé de la compétition vide - champ obligatoire", , "Absence de nom abrégé de compétition")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Uses the same empty-only rule for the organizer; no other content check is made.
    ''' </summary>
    Public Function CheckOrganizer(ByVal OrgValue As String) As Integer
        If OrgValue <> "" Then
            Return 0
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Organizer is Blank - Need a Value", , "No Organizer Found")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Organisateur vide - champ obligatoire", , "Absence d'organisateur")
            End If
            Return 1
        End If
    End Function
    ''' <summary>
    ''' Validates a day/month/year text. Blank input returns 1 at once, and so does input that
    ''' cannot be parsed. Otherwise the three range checks below all run, and every failing check
    ''' shows its own box before one final format reminder. When no check fails, the function
    ''' reaches End Function without a Return and yields Integer's default 0.
    ''' </summary>
    Public Function CheckDate(ByVal DateValue As String) As Integer
        Dim parts() As String
        Dim dayincs, monthincs, yearincs, sysyear As Integer
        Dim dayin, monthin, yearin As String
        ' Holds bit flags: 1 for day, 2 for month and 4 for year. For example, day 32 with month
        ' 13 gives 1 + 2 = 3. Only whether the total is above zero is used.
        Dim errorval As Integer = 0
        ' A non-empty value falls through the empty Then branch to the parsing step.
        If DateValue <> "" Then
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Date is Missing - Needs a Value", , "Missing Competition date")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Date de compétition vide - champ obligatoire", , "Absence de date de compétition")
            End If
            Return 1
        End If
        ' The value must hold at least three "/"-separated fields, read as day, month, year. A
        ' field that is missing or does not convert with CInt gets the format reminder and 1.
        Try
            ' Fields after the third are ignored, so a value with an extra trailing field still
            ' parses. With fewer than three fields, parts(1) or parts(2) throws and control goes
            ' to the Catch.
            parts = Split(DateValue, "/")
            dayin = parts(0)
            monthin = parts(1)
            yearin = parts(2)
            dayincs = CInt(dayin)
            monthincs = CInt(monthin)
            yearincs = CInt(yearin)
        Catch ex As Exception
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Date must be dd/mm/yyyy", , "Competition Date Format")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Date doit être jj/mm/aaaa", , "Format de date")
            End If
            Return 1
        End Try
        ' The day range is checked independently of the month, so day 31 with month 2 passes.
        If dayincs < 1 Or dayincs > 31 Then
            If My.Settings.Language = "EN" Then
                MsgBox("Day is NOT within 1 to 31", , "Date Error")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Jour pas entre 1 et 31", , "Erreur de date")
            End If
            errorval = errorval + 1
        End If
        ' The month check runs even after a day failure, so both messages can appear for one
        ' value.
        If monthincs < 1 Or monthincs > 12 Then
            If My.Settings.Language = "EN" Then
                MsgBox("Month is NOT within 1 to 12", , "Date Error")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Mois pas entre 1 et 12", , "Erreur de date")
            End If
            errorval = errorval + 2
        End If
        ' Today.Year reads the local clock, so the accepted year window moves forward each
        ' calendar year.
        sysyear = Today.Year
        ' Accepts exactly three years: with system year Y, only Y-1, Y and Y+1 fall through the
        ' empty Then branch. A two-digit year such as 25 fails here rather than in parsing.
        If yearincs = sysyear Or yearincs = sysyear + 1 Or yearincs = sysyear - 1 Then
        Else
            If My.Settings.Language = "EN" Then
                MsgBox("The value for Year is incorrect (Must be within 1 yesr of system year): ", , "Date Error")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Valeur d'année erronée (doit être à un an de l'année du système) ", , "Erreur de date")
            End If
            errorval = errorval + 4
        End If
        ' Shows one summary format reminder after any range failure, in addition to the specific
        ' messages above, then returns 1 whatever flags were set.
        If errorval > 0 Then
            If My.Settings.Language = "EN" Then
                MsgBox("Competition Date must be dd/mm/yyyy", , "Competition Date Format")
            End If
            If My.Settings.Language = "FR" Then
                MsgBox("Date doit être jj/mm/aaaa", , "Format de date")
            End If
            Return 1
        End If
    End Function
End Module
