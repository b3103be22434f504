''' <summary>
''' Types a code and presses btnGetSchool, then checks that the name and number appear in both
''' labels and in status bar panels 1 and 2. An unknown code shows Not Authorized and Unknown School
''' instead.
''' </summary>
Public Class SchoolLookupTests

    <Theory>
    <InlineData("09C162", "Maple", "004")>
    <InlineData("64C002", "Albion", "019")>
    <InlineData("99X999", "Not Authorized", "Unknown School")>
    Public Sub ButtonShowsTheSchoolOfTheCode(ByVal strCode As String, ByVal strName As String, ByVal strNumber As String)
        Using drvMerge As New FormDriver
            With drvMerge
                .Type("txtSchoolCountynum", strCode)
                .Press("btnGetSchool")

                Assert.Equal(strName, .Find(Of Label)("lblShoolname").Text)
                Assert.Equal(strNumber, .Find(Of Label)("lblShoolnnum").Text)
                Assert.True(.Find(Of Label)("lblShoolname").Visible)
                Assert.Equal(strName, .Find(Of StatusBar)("StatusBar1").Panels(1).Text)
                Assert.Equal(strNumber, .Find(Of StatusBar)("StatusBar1").Panels(2).Text)
            End With
        End Using
    End Sub

End Class
