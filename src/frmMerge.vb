' Builds fixed-width text files from grid rows on a merge form. Choosing Revenue or Expense
' reveals the merge controls, and the merge button sends the work to the writer for that report.
' Revenue rows go straight to writeRevenuefile. Expense rows first pass validateExpense, which
' sets the validationpassed flag that gates writeExpensefile. Both writers join selected grid
' columns into txtcombine, show the result in a text box and take the file name from the last
' row's columns 2 and 3 through countydist. They then hand the text to SaveTextToFile, which
' creates or overwrites the file under the folder typed in txtPathtodata.
Imports System.IO

Partial Public Class frmMerge
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the merged revenue text so the user sees what writeRevenuefile saves; it is cleared
    ''' and refilled on each revenue merge.
    ''' </summary>
    Public WithEvents textBoxMergeRev As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' Shows the merge buttons once Revenue or Expense is chosen.
    ''' </summary>
    Private Sub rdoRev_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoRev.CheckedChanged, rdoExp.CheckedChanged
        ' A change to either radio button reveals the merge group; nothing here hides it again, so
        ' once shown it stays visible.
        grpDoMerge.Visible = True
    End Sub

    ''' <summary>
    ''' Writes the merged file of the chosen report; expense rows are written only when all pass.
    ''' </summary>
    Private Sub CombineRev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CombineRev.Click
        ' Revenue output has no validation step; any other state takes the expense path, which
        ' writes only when every row check succeeds.
        If rdoRev.Checked = True Then
            writeRevenuefile()
        Else
            ' validateExpense reports the first bad cell itself, so no extra message appears here
            ' when writing is skipped.
            validateExpense()

            If validationpassed = True Then
                writeExpensefile()
            End If
        End If
    End Sub

    Private Sub validateExpense()

        ' Reset first so a success from an earlier click cannot let an invalid grid through; every
        ' early Exit Sub below leaves the flag False.
        validationpassed = False

        Try

            With fgMainExp
                Dim i As Integer
                Dim stryear As String
                Dim strcounty As String
                Dim strdist As String
                Dim strfy As String
                Dim strfund As String
                Dim strprj_rpt As String
                Dim strfnction As String
                Dim strobj As String
                Dim strprogram As String
                Dim strsubject As String
                Dim strjob_class As String
                Dim stroper As String
                Dim strappsign As String
                Dim strappamt As String
                Dim strencsign As String
                Dim strencamt As String
                Dim strexpsign As String
                Dim strexpamount As String

                ' Row 0 is skipped and data rows start at 1; a grid with no rows past row 0 runs
                ' no checks and passes.
                For i = 1 To .Rows.Count - 1
                    ' Columns 1 through 18 map in order to the fields checked below; an empty cell
                    ' compares equal to "" and fails the first check of its field.
                    stryear = CStr(.GetData(i, 1))
                    strcounty = CStr(.GetData(i, 2))
                    strdist = CStr(.GetData(i, 3))
                    strfy = CStr(.GetData(i, 4))
                    strfund = CStr(.GetData(i, 5))
                    strprj_rpt = CStr(.GetData(i, 6))
                    strfnction = CStr(.GetData(i, 7))
                    strobj = CStr(.GetData(i, 8))
                    strprogram = CStr(.GetData(i, 9))
                    strsubject = CStr(.GetData(i, 10))
                    strjob_class = CStr(.GetData(i, 11))
                    stroper = CStr(.GetData(i, 12))
                    strappsign = CStr(.GetData(i, 13))
                    strappamt = CStr(.GetData(i, 14))
                    strencsign = CStr(.GetData(i, 15))
                    strencamt = CStr(.GetData(i, 16))
                    strexpsign = CStr(.GetData(i, 17))
                    strexpamount = CStr(.GetData(i, 18))

                    '-----------------------year-------------------------
                    If stryear = "" Then
                        ' Each field is checked for empty and then for exact length, and the first
                        ' failure ends the method, so a click shows at most one message. The Line
                        ' shown is the grid row index i, so a bad year in row 3 reports "Line: 3".
                        MsgBox("Error in Year - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf stryear.Length <> 4 Then
                        MsgBox("Error in Year - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------county-------------------------
                    If strcounty = "" Then
                        MsgBox("Error in county - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strcounty.Length <> 2 Then
                        MsgBox("Error in county - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------dist-------------------------
                    If strdist = "" Then
                        MsgBox("Error in district - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strdist.Length <> 4 Then
                        MsgBox("Error in district - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------fy-------------------------
                    If strfy = "" Then
                        MsgBox("Error in fy - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strfy.Length <> 1 Then
                        MsgBox("Error in fy - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------fund-------------------------
                    If strfund = "" Then
                        MsgBox("Error in fund - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strfund.Length <> 2 Then
                        MsgBox("Error in fund - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------prj_rpt-------------------------
                    If strprj_rpt = "" Then
                        MsgBox("Error in prj_rpt - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strprj_rpt.Length <> 3 Then
                        MsgBox("Error in prj_rpt - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------fnction-------------------------
                    If strfnction = "" Then
                        MsgBox("Error in fnction - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strfnction.Length <> 4 Then
                        MsgBox("Error in fnction - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------obj-------------------------
                    If strobj = "" Then
                        MsgBox("Error in obj - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strobj.Length <> 3 Then
                        MsgBox("Error in obj - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------program-------------------------
                    If strprogram = "" Then
                        MsgBox("Error in program - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strprogram.Length <> 3 Then
                        MsgBox("Error in program - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------subject-------------------------
                    If strsubject = "" Then
                        MsgBox("Error in subject - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strsubject.Length <> 4 Then
                        MsgBox("Error in subject - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------job_class-------------------------
                    If strjob_class = "" Then
                        MsgBox("Error in job_class - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strjob_class.Length <> 3 Then
                        MsgBox("Error in job_class - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------oper-------------------------
                    If stroper = "" Then
                        MsgBox("Error in oper - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf stroper.Length <> 3 Then
                        MsgBox("Error in oper - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------appsign-------------------------
                    If strappsign = "" Then
                        MsgBox("Error in appsign - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strappsign.Length <> 1 Then
                        MsgBox("Error in appsign - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------appamt-------------------------
                    If strappamt = "" Then
                        MsgBox("Error in appamt - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strappamt.Length <> 12 Then
                        ' Amounts must be exactly 12 characters as already stored in the grid:
                        ' "000000012345" passes, while "12345" reports a Length error.
                        MsgBox("Error in appamt - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------encsign-------------------------
                    If strencsign = "" Then
                        MsgBox("Error in encsign - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strencsign.Length <> 1 Then
                        MsgBox("Error in encsign - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------encamt-------------------------
                    If strencamt = "" Then
                        MsgBox("Error in encamt - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strencamt.Length <> 12 Then
                        MsgBox("Error in encamt - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------expsign-------------------------
                    If strexpsign = "" Then
                        MsgBox("Error in expsign - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strexpsign.Length <> 1 Then
                        MsgBox("Error in expsign - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If
                    '-----------------------expamount-------------------------
                    If strexpamount = "" Then
                        MsgBox("Error in expamount - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    ElseIf strexpamount.Length <> 12 Then
                        MsgBox("Error in expamount - Length - Line: " & i, MsgBoxStyle.Information)
                        Exit Sub
                    End If

                Next

            End With

            'Everything passed so everything is good
            validationpassed = True
        Catch ex As Exception
            ' Any exception, such as a cell value CStr cannot convert, ends here with
            ' validationpassed still False, so nothing is written.
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub writeRevenuefile()
        Try
            ' Both outputs are cleared first so text from a previous run does not carry into this
            ' one.
            textBoxMergeRev.Text = ""
            txtcombine = ""

            With fgMain
                Dim i As Integer

                For i = 1 To .Rows.Count - 1
                    ' Column 4 is left out; columns 1-3 and 5-13 are joined with no separators, so
                    ' the line layout depends entirely on each cell already having its fixed
                    ' width.
                    txtcombine = txtcombine & CStr(.Rows(i)(1)) & CStr(.Rows(i)(2)) & CStr(.Rows(i)(3)) & CStr(.Rows(i)(5)) & CStr(.Rows(i)(6)) & CStr(.Rows(i)(7)) & CStr(.Rows(i)(8)) & CStr(.Rows(i)(9)) & CStr(.Rows(i)(10)) & CStr(.Rows(i)(11)) & CStr(.Rows(i)(12)) & CStr(.Rows(i)(13))
                    txtcombine = txtcombine & vbCrLf
                    ' Lets the form repaint and handle input while a long grid is being joined.
                    Application.DoEvents()
                    ' Overwritten on every row, so the file name comes from the last data row's
                    ' columns 2 and 3; county "05" and district "1234" give "051234".
                    countydist = CStr(.Rows(i)(2)) & CStr(.Rows(i)(3))

                Next

                textBoxMergeRev.Text = txtcombine
            End With

        Catch ex As Exception
            ' After a failure here nothing is written, so no partial file is saved.
            MsgBox(Err.Description, MsgBoxStyle.Information, "Writing Txt File")
            Exit Sub

        End Try

        Try
            Dim strMessageBoxParam As String
            Dim strData As String
            Dim strErr As String
            Dim blnCreated As Boolean
            Dim strFileToWrite As String

            ' A lone backslash, or any path shorter than 3 characters such as "C:", is refused
            ' before any file is touched; "C:\x" gets through.
            If txtPathtodata.Text = "\" Then
                MsgBox("Please check your: ""Path/Folder to Data File, It is either blank or invalid", MsgBoxStyle.Exclamation, "Path to write revenue file")
                Exit Sub
            ElseIf txtPathtodata.Text.Length < 3 Then
                MsgBox("Please check your: ""Path/Folder to Data File, It is either blank or invalid", MsgBoxStyle.Exclamation, "Path to write revenue file")
                Exit Sub
            End If

            strData = txtcombine

            strFileToWrite = countydist & ".rev "

            ' strErr receives the error description from SaveTextToFile whenever it returns False.
            blnCreated = SaveTextToFile(strData, txtPathtodata.Text & "\" & strFileToWrite, strErr)

            If blnCreated = True Then
                MsgBox("File """ & strFileToWrite & """ Saved in : " & vbCrLf & txtPathtodata.Text, MsgBoxStyle.Information)
            Else
                ' On failure the user can see two messages, one from SaveTextToFile and then this
                ' one.
                strMessageBoxParam = "Error Saving File: " & strErr
                MsgBox(strMessageBoxParam, MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Information)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the whole text was written and flushed. On a failure ErrInfo is set
    ''' to the error's description for the caller's message.
    ''' </summary>
    Function SaveTextToFile(ByVal strData As String,
                         ByVal FullPath As String,
                      Optional ByRef ErrInfo As String = "") As Boolean
        ' The outer Try catches failures opening the file, such as a missing folder. No Return
        ' runs on that path, so the function yields False, its default.
        Try
            Dim bAns As Boolean = False
            Dim objWriter As System.IO.StreamWriter
            Dim objStream As FileStream
            ' FileMode.Create makes a new file or truncates an existing one, so each merge
            ' replaces the earlier file of the same name.
            objStream = New FileStream(FullPath, FileMode.Create)

            'winforCOMMON20007
            objStream.Flush()
            'end of winforCOMMON20007

            objWriter = New System.IO.StreamWriter(objStream)


            Try
                objWriter.Write(strData)
                'winforCOMMON20007
                objWriter.Flush()
                'end of winforCOMMON20007

                bAns = True
            Catch ex As Exception
                ' Setting ErrInfo lets the caller build its own message from the same description.
                ErrInfo = Err.Description
                MsgBox(Err.Description & "Error writing and saving text file", MsgBoxStyle.Information)
            Finally
                ' Closing in Finally releases the file handle whether or not the write succeeded;
                ' the writer is closed before the stream it wraps.
                objWriter.Close()
                objStream.Close()
            End Try
            Return bAns
        Catch ex As Exception
            ErrInfo = Err.Description
            ' The error number is used as the message box title.
            MsgBox(Err.Description, MsgBoxStyle.Information, Err.Number)
        End Try
    End Function
    ''' <summary>
    ''' Called only after validateExpense succeeds, so every row joined here has the field widths
    ''' checked there.
    ''' </summary>
    Private Sub writeExpensefile()
        Try
            textBoxMergeExp.Text = ""
            txtcombine = ""

            With fgMainExp
                Dim i As Integer

                For i = 1 To .Rows.Count - 1
                    ' Column 4 is checked during validation but left out here. The other 17 fields
                    ' give 4+2+4+2+3+4+3+3+4+3+3+1+12+1+12+1+12 = 74 characters per row before the
                    ' line break.
                    txtcombine = txtcombine & CStr(.Rows(i)(1)) & CStr(.Rows(i)(2)) & CStr(.Rows(i)(3)) & CStr(.Rows(i)(5)) & CStr(.Rows(i)(6)) & CStr(.Rows(i)(7)) & CStr(.Rows(i)(8)) & CStr(.Rows(i)(9)) & CStr(.Rows(i)(10)) & CStr(.Rows(i)(11)) & CStr(.Rows(i)(12)) & CStr(.Rows(i)(13)) & CStr(.Rows(i)(14)) & CStr(.Rows(i)(15)) & CStr(.Rows(i)(16)) & CStr(.Rows(i)(17)) & CStr(.Rows(i)(18))
                    txtcombine = txtcombine & vbCrLf
                    Application.DoEvents()
                    ' Same naming rule as the revenue writer: the last row's columns 2 and 3 name
                    ' the .exp file.
                    countydist = CStr(.Rows(i)(2)) & CStr(.Rows(i)(3))
                Next

                textBoxMergeExp.Text = txtcombine
            End With

        Catch ex As Exception
            ' As in the revenue writer, nothing is written after a failure here.
            MsgBox(Err.Description, MsgBoxStyle.Information, "Writing Txt File")
            Exit Sub

        End Try


        Try


            Dim strMessageBoxParam As String
            Dim strData As String
            Dim strErr As String
            Dim blnCreated As Boolean
            Dim strFileToWrite As String

            ' Applies the same folder check and message text as the revenue writer.
            If txtPathtodata.Text = "\" Then
                MsgBox("Please check your: ""Path/Folder to Data File, It is either blank or invalid", MsgBoxStyle.Exclamation, "Path to write revenue file")
                Exit Sub
            ElseIf txtPathtodata.Text.Length < 3 Then
                MsgBox("Please check your: ""Path/Folder to Data File, It is either blank or invalid", MsgBoxStyle.Exclamation, "Path to write revenue file")
                Exit Sub
            End If

            strData = txtcombine

            strFileToWrite = countydist & ".exp "

            ' The file is written only after the folder check passes, using the text already shown
            ' in textBoxMergeExp.
            blnCreated = SaveTextToFile(strData, txtPathtodata.Text & "\" & strFileToWrite, strErr)

            If blnCreated = True Then
                MsgBox("File """ & strFileToWrite & """ Saved in : " & vbCrLf & txtPathtodata.Text, MsgBoxStyle.Information)
            Else
                strMessageBoxParam = "Error Saving File: " & strErr
                MsgBox(strMessageBoxParam, MsgBoxStyle.Information)
            End If


        Catch ex As Exception
            ' Errors outside SaveTextToFile's own handling, such as a failed message build, end
            ' here with no success message.
            MsgBox(Err.Description, MsgBoxStyle.Information)
        End Try

    End Sub


End Class
