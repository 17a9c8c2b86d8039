''' <summary>
''' Each test opens the workbook as the host does and clicks through the stand-in. Globals is shared
''' by the whole process, so these tests stay in one class, which xunit runs one test at a time.
''' </summary>
Public Class SPCRibbonTests
    ''' <summary>
    ''' The workbook is given this application, so its MacrosRun collects every macro that this
    ''' test's clicks start. xunit builds a new instance for each test, so the list starts empty
    ''' every time.
    ''' </summary>
    Private ReadOnly application As New Microsoft.Office.Interop.Excel.Application()
    Private ReadOnly ribbon As SPCRibbon

    Public Sub New()
        ' The workbook is created first so that Globals holds this test's factory and application
        ' when SPCRibbon is built.
        Dim workbook As New ThisWorkbook(New Microsoft.Office.Tools.Excel.Factory(), application)
        ribbon = New SPCRibbon()
    End Sub

    Private Function Find(name As String) As RibbonControl
        ' Flattens every group's items, then appends the items of the menus found there. A menu
        ' nested inside another menu is not searched.
        Dim controls = ribbon.Tabs.SelectMany(Function(t) t.Groups).SelectMany(Function(g) g.Items).ToList()
        controls.AddRange(controls.OfType(Of RibbonMenu)().SelectMany(Function(m) m.Items).ToList())
        ' Single throws when no control, or more than one, has the name.
        Return controls.Single(Function(c) c.Name = name)
    End Function

    Private Function Click(ParamArray names As String()) As String()
        For Each name In names
            CType(Find(name), RibbonButton).PerformClick()
        Next
        ' Returns every macro run since the test began, not only those started by these clicks.
        Return application.MacrosRun.ToArray()
    End Function

    <Fact>
    Public Sub LoadGivesTheTabItsGroupsAndImages()
        Dim spcTab = Assert.Single(ribbon.Tabs)
        Assert.Equal("SPC Charts", spcTab.Label)
        Assert.Equal({"Basic Charts", "Modifications", "Out of Control ", "Analysis", "Advanced Charts", "Special Charts"},
                     spcTab.Groups.Select(Function(g) g.Label))
        For Each name In {"BasicMenu", "limitsButton", "oocRegButton", "suppRulesButton", "AdvMenu", "SpecialMenu"}
            Assert.NotNull(Find(name).Image)
        Next
    End Sub

    <Fact>
    Public Sub BasicChartsMenuRunsItsChartMacros()
        Assert.Equal({"ChooseP", "ChooseNP", "ChooseC", "ChooseU", "ChooseXS", "ChooseXR", "ChooseIMR"},
                     Click("pButton", "npButton", "cButton", "uButton", "xsButton", "xrButton", "IMRButton"))
    End Sub

    <Fact>
    Public Sub SpecialPurposeChartsMenuRunsItsChartMacros()
        Assert.Equal({"ChooseG", "ChooseH", "ChooseZ", "ChooseStartup"}, Click("gButton", "hButton", "zButton", "startupButton"))
    End Sub

    <Fact>
    Public Sub AdvancedChartsMenuIsDisabledButItsButtonsRunTheirMacros()
        ' The stub's PerformClick ignores Enabled, so the buttons of this disabled menu still run
        ' their macros.
        Assert.False(Find("AdvMenu").Enabled)
        Assert.Equal({"ChooseEWMA", "ChooseMA", "ChooseCUSUM", "ChooseCUSCORE"},
                     Click("ewmaButton", "maButton", "cusumButton", "cuscoreButton"))
    End Sub

    <Fact>
    Public Sub DisabledButtonsRunNothingUntilEnabled()
        Dim names = {"limitsButton", "oocRegButton", "suppRulesButton"}
        Assert.Empty(Click(names))
        For Each name In names
            Find(name).Enabled = True
        Next
        ' The first round of clicks added nothing, so the list holds only these three.
        Assert.Equal({"ModifyLimits", "OOCPointsfrm", "SupRulesfrm"}, Click(names))
    End Sub
End Class
