Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens a frmMerge, presses its buttons as a user would and notes, then closes, each message box
''' that a press shows.
''' </summary>
Public Class FormDriver
    Implements IDisposable

    Public ReadOnly frmTest As New frmMerge
    Public ReadOnly strMessages As New List(Of String)
    Private WithEvents tmrClose As New Timer With {.Interval = 50}

    ''' <summary>
    ''' Shows the window and starts watching for message boxes.
    ''' </summary>
    Public Sub New()
        frmTest.Show()
        tmrClose.Start()
    End Sub

    ''' <summary>
    ''' The window's control of that name.
    ''' </summary>
    Public Function Find(Of T As Control)(ByVal strName As String) As T
        Return CType(frmTest.Controls.Find(strName, True)(0), T)
    End Function

    ''' <summary>
    ''' Types strText into the box of that name.
    ''' </summary>
    Public Sub Type(ByVal strName As String, ByVal strText As String)
        Find(Of TextBox)(strName).Text = strText
    End Sub

    ''' <summary>
    ''' Clicks the button or radio button of that name.
    ''' </summary>
    Public Sub Press(ByVal strName As String)
        Dim ctlPressed As Control = Find(Of Control)(strName)

        If TypeOf ctlPressed Is RadioButton Then
            CType(ctlPressed, RadioButton).Checked = True
        Else
            CType(ctlPressed, Button).PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Notes the text of each open message box and closes it.
    ''' </summary>
    Private Sub tmrClose_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrClose.Tick
        Dim frmOpen As Form

        For Each frmOpen In Application.OpenForms.Cast(Of Form).ToList()
            If frmOpen IsNot frmTest Then
                strMessages.Add(CStr(frmOpen.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frmOpen)))
                frmOpen.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Stops watching and closes the window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        tmrClose.Dispose()
        frmTest.Dispose()
    End Sub
End Class
