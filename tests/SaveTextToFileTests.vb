Imports System.IO

''' <summary>
''' Calls SaveTextToFile directly. A writable path returns True, writes the text unchanged and shows
''' no message, while a path inside a missing folder returns False and shows one message box.
''' </summary>
Public Class SaveTextToFileTests

    <Fact>
    Public Sub WritesTheTextOrReportsAndAnswersFalse()
        Dim strPath As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")

        Using drvMerge As New FormDriver
            With drvMerge
                Assert.True(.frmTest.SaveTextToFile("abc" & vbCrLf, strPath))
                Assert.Equal("abc" & vbCrLf, File.ReadAllText(strPath))
                Assert.Empty(.strMessages)

                Assert.False(.frmTest.SaveTextToFile("abc", Path.Combine(strPath & "-none", "x.txt")))
                Assert.Single(.strMessages)
            End With
        End Using
    End Sub

End Class
