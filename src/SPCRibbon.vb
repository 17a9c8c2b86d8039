' Ribbon click handlers that hand each button press to a workbook macro, passing its name as a
' string to Application.Run on the host workbook's application. Each handler is independent: it
' checks its own button's Enabled flag, then runs one fixed macro name. No state is held here, and
' the handlers need no call order. The macros themselves do the work, so these names are the only
' link between the ribbon and that logic.
Imports Microsoft.Office.Tools.Ribbon

Public Class SPCRibbon

    ''' <summary>
    ''' The macro name is resolved only when the button is clicked. A misspelled or renamed macro is
    ''' therefore not caught at build time and shows up only on the first press.
    ''' </summary>
    Private Sub limitsButton_Click(sender As Object, e As RibbonControlEventArgs) Handles limitsButton.Click
        ' The Enabled guard is repeated in every handler below. Setting a button's Enabled
        ' property to False is enough to stop its macro from running, without changing the macro
        ' itself.
        If limitsButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ModifyLimits")
        End If

    End Sub

    ''' <summary>
    ''' From here to the startup button, each handler passes a name built from "Choose" plus a chart
    ''' label. A new chart type needs a button, a handler with a matching Handles clause, and a
    ''' macro with exactly that name.
    ''' </summary>
    Private Sub XrButton_Click(sender As Object, e As RibbonControlEventArgs) Handles xrButton.Click
        If xrButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseXR")
        End If

    End Sub

    Private Sub PButton_Click(sender As Object, e As RibbonControlEventArgs) Handles pButton.Click
        If pButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseP")
        End If
    End Sub

    Private Sub NpButton_Click(sender As Object, e As RibbonControlEventArgs) Handles npButton.Click
        If npButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseNP")
        End If
    End Sub

    Private Sub CButton_Click(sender As Object, e As RibbonControlEventArgs) Handles cButton.Click
        If cButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseC")
        End If
    End Sub

    Private Sub UButton_Click(sender As Object, e As RibbonControlEventArgs) Handles uButton.Click
        If uButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseU")
        End If
    End Sub

    Private Sub XsButton_Click(sender As Object, e As RibbonControlEventArgs) Handles xsButton.Click
        If xsButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseXS")
        End If
    End Sub

    Private Sub GButton_Click(sender As Object, e As RibbonControlEventArgs) Handles gButton.Click
        If gButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseG")
        End If
    End Sub

    Private Sub HButton_Click(sender As Object, e As RibbonControlEventArgs) Handles hButton.Click
        If hButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseH")
        End If
    End Sub

    Private Sub EwmaButton_Click(sender As Object, e As RibbonControlEventArgs) Handles ewmaButton.Click
        If ewmaButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseEWMA")
        End If
    End Sub

    Private Sub MaButton_Click(sender As Object, e As RibbonControlEventArgs) Handles maButton.Click
        If maButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseMA")
        End If
    End Sub

    Private Sub CusumButton_Click(sender As Object, e As RibbonControlEventArgs) Handles cusumButton.Click
        If cusumButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseCUSUM")
        End If
    End Sub

    Private Sub IMRButton_Click(sender As Object, e As RibbonControlEventArgs) Handles IMRButton.Click
        If IMRButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseIMR")
        End If
    End Sub

    Private Sub ZButton_Click(sender As Object, e As RibbonControlEventArgs) Handles zButton.Click
        If zButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseZ")
        End If
    End Sub

    Private Sub CuscoreButton_Click(sender As Object, e As RibbonControlEventArgs) Handles cuscoreButton.Click
        If cuscoreButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseCUSCORE")
        End If
    End Sub

    ''' <summary>
    ''' The startup option uses the same "Choose" naming and dispatch as the chart buttons above, so
    ''' a search on that prefix finds it with them.
    ''' </summary>
    Private Sub StartupButton_Click(sender As Object, e As RibbonControlEventArgs) Handles startupButton.Click
        If startupButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("ChooseStartup")
        End If
    End Sub

    ''' <summary>
    ''' This name does not use the "Choose" prefix. A search or rename that relies on that prefix
    ''' will miss it and the suppression-rules name below.
    ''' </summary>
    Private Sub OocRegButton_Click(sender As Object, e As RibbonControlEventArgs) Handles oocRegButton.Click
        If oocRegButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("OOCPointsfrm")
        End If
    End Sub

    ''' <summary>
    ''' This is the same dispatch as above. The string must match the macro name in the workbook
    ''' exactly.
    ''' </summary>
    Private Sub SuppRulesButton_Click(sender As Object, e As RibbonControlEventArgs) Handles suppRulesButton.Click
        If suppRulesButton.Enabled = True Then
            Globals.ThisWorkbook.Application.Run("SupRulesfrm")
        End If
    End Sub

    Private Sub AvgRunButton_Click(sender As Object, e As RibbonControlEventArgs) Handles avgRunButton.Click

    End Sub

    Private Sub ConvertChartButton_Click(sender As Object, e As RibbonControlEventArgs) Handles convertChartButton.Click

    End Sub
End Class
