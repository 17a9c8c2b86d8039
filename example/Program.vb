''' <summary>
''' Does what Excel and the Office runtime do when a user opens the workbook: creates ThisWorkbook
''' and the ribbon, prints the ribbon, then clicks each button named on the command line.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim workbook As New ThisWorkbook(New Microsoft.Office.Tools.Excel.Factory(), New Microsoft.Office.Interop.Excel.Application())
        Dim ribbon As New SPCRibbon()
        Dim buttons As New Dictionary(Of String, RibbonButton)
        For Each ribbonTab In ribbon.Tabs
            Console.WriteLine(ribbonTab.Label)
            For Each group In ribbonTab.Groups
                Console.WriteLine("  " & group.Label)
                For Each control In group.Items
                    Show(control, "    ", buttons)
                Next
            Next
        Next
        For Each name In args
            Console.WriteLine("click " & name)
            If buttons.ContainsKey(name) Then
                buttons(name).PerformClick()
            Else
                Console.WriteLine("  the ribbon has no button named " & name)
            End If
        Next
    End Sub

    Private Sub Show(control As RibbonControl, indent As String, buttons As Dictionary(Of String, RibbonButton))
        If TypeOf control Is RibbonSeparator Then
            Console.WriteLine(indent & "----")
            Return
        End If
        Console.WriteLine(indent & control.Label & If(control.Enabled, "", " (disabled)"))
        If TypeOf control Is RibbonButton Then buttons(control.Name) = control
        If TypeOf control Is RibbonMenu Then
            For Each item In CType(control, RibbonMenu).Items
                Show(item, indent & "  ", buttons)
            Next
        End If
    End Sub
End Module
