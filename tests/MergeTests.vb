Imports System.IO
Imports C1.Win.C1FlexGrid

''' <summary>
''' Drives frmMerge end to end through a FormDriver to check the revenue and expense merges.
''' DataFolder writes CSV inputs into a new temporary folder, and each test types that path, picks a
''' radio button, presses a merge button and then CombineRev. It then checks the grid's row count,
''' the written file, the merged text box and the message boxes the driver collected. The expected
''' output is rebuilt by hand from the same fields the inputs use, so changing an input means
''' changing those strings too.
''' </summary>
Public Class MergeTests

    ''' <summary>
    ''' The assertions compare whole strings, so this must match the form's message exactly, stray
    ''' quote mark included.
    ''' </summary>
    Private Const PATHMESSAGE As String = "Please check your: ""Path/Folder to Data File, It is either blank or invalid"
    ''' <summary>
    ''' It has thirteen comma fields, and its fourth field, 1, is the one missing from the merged
    ''' output below.
    ''' </summary>
    Private Const REVENUELINE As String = "2024,09,C162,1,11,000,5100,000,000000,+,00000000100,x,y"

    ''' <summary>
    ''' An expense line whose 18 fields have the lengths validateExpense checks.
    ''' </summary>
    Private Shared Function ExpenseLine(Optional ByVal strYear As String = "2024", Optional ByVal strObj As String = "100") As String
        ' The fields total 75 characters, and the merged line keeps all of them except the
        ' one-character fourth field, which gives the 74 that the expense test expects.
        Return String.Join(",", {strYear, "09", "C162", "1", "11", "000", "1000", strObj, "000", "0000", "000", "000", "+", "000000012500", "+", "000000000000", "-", "000000001000"})
    End Function

    ''' <summary>
    ''' A new folder holding each file of the name and lines given, in pairs.
    ''' </summary>
    Private Shared Function DataFolder(ByVal ParamArray strFiles() As Object) As String
        ' A GUID name gives each call a folder that no other test has used.
        Dim strFolder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Dim i As Integer

        Directory.CreateDirectory(strFolder)
        ' Arguments alternate between a file name and its lines, so an odd count fails on the
        ' missing lines array.
        For i = 0 To strFiles.Length - 1 Step 2
            File.WriteAllLines(Path.Combine(strFolder, CStr(strFiles(i))), CType(strFiles(i + 1), String()))
        Next
        Return strFolder
    End Function

    <Fact>
    Public Sub RevenueMergeWritesEachRowWithoutItsFy()
        Dim strFolder As String = DataFolder("rev.csv", {REVENUELINE, "2024,09,C162,2,11,000,5600,000,000000,-,00000000200,x,z"})

        Using drvMerge As New FormDriver
            With drvMerge
                .Type("txtPathtodata", strFolder)
                .Press("rdoRev")
                .Press("btnMergeRevenue")

                ' Row 0 is the header, so two input lines give a count of 3.
                Assert.Equal(3, .Find(Of C1FlexGrid)("fgMain").Rows.Count)
                Assert.True(.Find(Of TabControl)("TabRev").Visible)

                .Press("CombineRev")

                ' Each output line is its input line with the commas removed and the fourth field
                ' dropped, and each ends in CR LF.
                Dim strExpected As String = "2024" & "09" & "C162" & "11" & "000" & "5100" & "000" & "000000" & "+" & "00000000100" & "x" & "y" & vbCrLf &
                    "2024" & "09" & "C162" & "11" & "000" & "5600" & "000" & "000000" & "-" & "00000000200" & "x" & "z" & vbCrLf
                ' Carriage returns are stripped on both sides because the box may hold only LF
                ' line breaks.
                Assert.Equal(strExpected.Replace(vbCr, ""), .frmTest.textBoxMergeRev.Text.Replace(vbCr, ""))
                ' The name matches the second and third fields, 09 and C162, and ends in a space.
                Assert.Equal(strExpected, File.ReadAllText(Path.Combine(strFolder, "09C162.rev ")))
                ' The save notice is the only message box this run shows.
                Assert.Equal({"File ""09C162.rev "" Saved in : " & vbCrLf & strFolder}, .strMessages)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub ExpenseMergeWritesTheCheckedRowsOfAllFiles()
        Dim strFolder As String = DataFolder("a.csv", {ExpenseLine(), ExpenseLine(strObj:="200")}, "b.csv", {ExpenseLine(strObj:="300")})

        Using drvMerge As New FormDriver
            With drvMerge
                .Type("txtPathtodata", strFolder)
                .Press("rdoExp")
                .Press("btnMergeExp")

                Assert.Equal(4, .Find(Of C1FlexGrid)("fgMainExp").Rows.Count)
                Assert.True(.Find(Of TabControl)("TabExp").Visible)

                ' The same CombineRev button writes the expense merge as well as the revenue one.
                .Press("CombineRev")

                ' Every line, the last included, ends in CR LF, so splitting leaves an empty last
                ' piece.
                Dim strLines() As String = File.ReadAllText(Path.Combine(strFolder, "09C162.exp ")).Split({vbCrLf}, StringSplitOptions.None)
                Assert.Equal(4, strLines.Length)
                Assert.All(strLines.Take(3), Sub(strLine) Assert.Equal(74, strLine.Length))
                Assert.Equal("", strLines(3))
                ' With the fourth field dropped, obj starts at offset 4+2+4+2+3+4 = 19, so this
                ' reads back 100, 200, 300 in input order.
                Assert.Equal({"100", "200", "300"}, strLines.Take(3).Select(Function(strLine) strLine.Substring(19, 3)))
                Assert.Equal(String.Join(vbLf, strLines), .Find(Of RichTextBox)("textBoxMergeExp").Text.Replace(vbCr, ""))
                Assert.Equal({"File ""09C162.exp "" Saved in : " & vbCrLf & strFolder}, .strMessages)
            End With
        End Using
    End Sub

    <Fact>
    Public Sub NewMergeReadsOnlyCsvFilesAndReplacesEarlierRows()
        Dim strFirst As String = DataFolder("a.csv", {ExpenseLine(), ExpenseLine()})
        Dim strSecond As String = DataFolder("b.csv", {ExpenseLine()}, "notes.txt", {ExpenseLine()})

        Using drvMerge As New FormDriver
            With drvMerge
                .Press("rdoExp")
                .Type("txtPathtodata", strFirst)
                .Press("btnMergeExp")
                .Type("txtPathtodata", strSecond)
                .Press("btnMergeExp")

                ' A count of 2 is the header plus one row: notes.txt is skipped and the first
                ' folder's two rows are gone.
                Assert.Equal(2, .Find(Of C1FlexGrid)("fgMainExp").Rows.Count)
            End With
        End Using
    End Sub

    <Theory>
    <InlineData("20", "100", "Error in Year - Length - Line: 2")>
    <InlineData("2024", "", "Error in obj - Line: 2")>
    Public Sub FailingExpenseRowIsReportedAndNothingIsWritten(ByVal strYear As String, ByVal strObj As String, ByVal strMessage As String)
        ' Only the second line is bad, so each message names Line: 2. A year of 20 is two
        ' characters short, and the other case leaves obj empty.
        Dim strFolder As String = DataFolder("a.csv", {ExpenseLine(), ExpenseLine(strYear, strObj)})

        Using drvMerge As New FormDriver
            With drvMerge
                .Type("txtPathtodata", strFolder)
                .Press("rdoExp")
                .Press("btnMergeExp")
                .Press("CombineRev")

                Assert.Equal({strMessage}, .strMessages)
                ' Only the input remains, so no output file is written once a row fails.
                Assert.Equal({"a.csv"}, Directory.GetFiles(strFolder).Select(Function(strFile) Path.GetFileName(strFile)))
            End With
        End Using
    End Sub

    <Theory>
    <InlineData("rdoRev", "btnMergeRevenue")>
    <InlineData("rdoExp", "btnMergeExp")>
    Public Sub TooShortFolderIsRefusedWithNoFile(ByVal strChoice As String, ByVal strMerge As String)
        Dim strFolder As String = DataFolder("a.csv", {If(strChoice = "rdoRev", REVENUELINE, ExpenseLine())})

        Using drvMerge As New FormDriver
            With drvMerge
                .Type("txtPathtodata", strFolder)
                .Press(strChoice)
                .Press(strMerge)
                ' The path changes after the grid is filled, so CombineRev sees C: and refuses it.
                .Type("txtPathtodata", "C:")
                .Press("CombineRev")

                Assert.Equal({PATHMESSAGE}, .strMessages)
                Assert.Single(Directory.GetFiles(strFolder))
            End With
        End Using
    End Sub

    <Fact>
    Public Sub UnreadableFolderIsReportedAndShowsNoGrid()
        Using drvMerge As New FormDriver
            With drvMerge
                ' A fresh GUID path that is never created, so the folder cannot be read.
                .Type("txtPathtodata", Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N")))
                .Press("rdoRev")
                .Press("btnMergeRevenue")

                ' Its text is not fixed here; the test checks only that one box appeared.
                Assert.Single(.strMessages)
                Assert.False(.Find(Of TabControl)("TabRev").Visible)
                Assert.False(.Find(Of Button)("CombineRev").Visible)
            End With
        End Using
    End Sub

End Class
