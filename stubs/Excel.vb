' Stand-in for Excel, which can't be had here: the factory that the host hands the workbook, and
' the Application whose Run would start one of the workbook's VBA macros. The macros can't run
' here, so Run prints the macro's name and keeps it in MacrosRun.

Namespace Microsoft.Office.Tools.Excel
    Public Class Factory
        Private ReadOnly ribbonFactory As New Microsoft.Office.Tools.Ribbon.RibbonFactory()

        Public Function GetRibbonFactory() As Microsoft.Office.Tools.Ribbon.RibbonFactory
            Return ribbonFactory
        End Function
    End Class
End Namespace

Namespace Microsoft.Office.Interop.Excel
    Public Class Application
        Public ReadOnly Property MacrosRun As New List(Of String)

        Public Sub Run(macro As String)
            Console.WriteLine("Application.Run " & macro)
            MacrosRun.Add(macro)
        End Sub
    End Class
End Namespace
