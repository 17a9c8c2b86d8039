''' <summary>
''' The workbook's own class: the host creates it when it opens the workbook and hands it its
''' factory and Excel Application. As the Office runtime's generated code does, it sets Globals,
''' through which SPCRibbon reaches both.
''' </summary>
Public Class ThisWorkbook
    Public ReadOnly Property Application As Microsoft.Office.Interop.Excel.Application

    Public Sub New(factory As Microsoft.Office.Tools.Excel.Factory, application As Microsoft.Office.Interop.Excel.Application)
        Me.Application = application
        Globals.Factory = factory
        Globals.ThisWorkbook = Me
    End Sub
End Class

Friend Module Globals
    Friend Property ThisWorkbook As ThisWorkbook
    Friend Property Factory As Microsoft.Office.Tools.Excel.Factory
End Module
