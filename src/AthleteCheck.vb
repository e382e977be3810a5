''' <summary>
''' Checks of one athlete row. Each returns 0 for an accepted value and 1 for an error; CheckCountry
''' and CheckCFFLicence also return 2 (information for a country, wrong format for a licence). No
''' message is shown here: Main shows its own for each result.
''' </summary>
Public Module AthleteCheck
    Public Function CheckFirstName(ByVal FirstNameValue As String) As Integer
        If FirstNameValue <> "" Then
            Return 0
        Else
            Return 1
        End If
    End Function
    Public Function CheckLastName(ByVal LastNameValue As String) As Integer
        If LastNameValue <> "" Then
            Return 0
        Else
            Return 1
        End If
    End Function
    Public Function CheckAthGender(ByVal GenderValue As String) As Integer
        If GenderValue = "M" Or GenderValue = "F" Then
            Return 0
        Else
            Return 1
        End If
    End Function
    ''' <summary>
    ''' 0 for a Canadian ("CAN"), whose CFF licence is then required; 2 for any other country.
    ''' </summary>
    Public Function CheckCountry(ByVal CountryValue As String) As Integer
        If CountryValue = "" Then
            Return 1
        ElseIf CountryValue = "CAN" Then
            Return 0
        Else
            Return 2
        End If
    End Function
    ''' <summary>
    ''' 2 when the licence is not in the Canadian format C0n-nnn, e.g. C01-234.
    ''' </summary>
    Public Function CheckCFFLicence(ByVal LicenceValue As String) As Integer
        If LicenceValue = "" Then
            Return 1
        ElseIf LicenceValue Like "C0#-###" Then
            Return 0
        Else
            Return 2
        End If
    End Function
    Public Function CheckClub(ByVal ClubValue As String) As Integer
        If ClubValue <> "" Then
            Return 0
        Else
            Return 1
        End If
    End Function
End Module
