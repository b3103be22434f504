' Stand-in for the PrintForm component of Visual Basic Power Packs
' (Microsoft.VisualBasic.PowerPacks.Printing), which no package registry serves. It keeps the
' settings the form gives it; nothing in the form prints with it.
Namespace Microsoft.VisualBasic.PowerPacks.Printing

    ''' <summary>
    ''' Print settings for a form, held in the form's components container.
    ''' </summary>
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Adds the component to the form's container.
        ''' </summary>
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String
    End Class

End Namespace
