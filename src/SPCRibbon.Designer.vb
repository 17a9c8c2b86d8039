Partial Class SPCRibbon
    Inherits Microsoft.Office.Tools.Ribbon.RibbonBase

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New(Globals.Factory.GetRibbonFactory())

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SPCRibbon))
        Me.Tab1 = Me.Factory.CreateRibbonTab
        Me.BasicChartsGroup = Me.Factory.CreateRibbonGroup
        Me.BasicMenu = Me.Factory.CreateRibbonMenu
        Me.pButton = Me.Factory.CreateRibbonButton
        Me.npButton = Me.Factory.CreateRibbonButton
        Me.Separator1 = Me.Factory.CreateRibbonSeparator
        Me.cButton = Me.Factory.CreateRibbonButton
        Me.uButton = Me.Factory.CreateRibbonButton
        Me.Separator2 = Me.Factory.CreateRibbonSeparator
        Me.xsButton = Me.Factory.CreateRibbonButton
        Me.xrButton = Me.Factory.CreateRibbonButton
        Me.Separator4 = Me.Factory.CreateRibbonSeparator
        Me.IMRButton = Me.Factory.CreateRibbonButton
        Me.LimitsGroup = Me.Factory.CreateRibbonGroup
        Me.limitsButton = Me.Factory.CreateRibbonButton
        Me.convertChartButton = Me.Factory.CreateRibbonButton
        Me.OOCGroup = Me.Factory.CreateRibbonGroup
        Me.oocRegButton = Me.Factory.CreateRibbonButton
        Me.suppRulesButton = Me.Factory.CreateRibbonButton
        Me.AnalysisGroup = Me.Factory.CreateRibbonGroup
        Me.avgRunButton = Me.Factory.CreateRibbonButton
        Me.sampleSizeButton = Me.Factory.CreateRibbonButton
        Me.chgPntButton = Me.Factory.CreateRibbonButton
        Me.AdvGroup = Me.Factory.CreateRibbonGroup
        Me.AdvMenu = Me.Factory.CreateRibbonMenu
        Me.ewmaButton = Me.Factory.CreateRibbonButton
        Me.maButton = Me.Factory.CreateRibbonButton
        Me.cusumButton = Me.Factory.CreateRibbonButton
        Me.cuscoreButton = Me.Factory.CreateRibbonButton
        Me.SpecialGroup = Me.Factory.CreateRibbonGroup
        Me.SpecialMenu = Me.Factory.CreateRibbonMenu
        Me.gButton = Me.Factory.CreateRibbonButton
        Me.hButton = Me.Factory.CreateRibbonButton
        Me.Separator3 = Me.Factory.CreateRibbonSeparator
        Me.zButton = Me.Factory.CreateRibbonButton
        Me.Separator5 = Me.Factory.CreateRibbonSeparator
        Me.startupButton = Me.Factory.CreateRibbonButton
        Me.Tab1.SuspendLayout()
        Me.BasicChartsGroup.SuspendLayout()
        Me.LimitsGroup.SuspendLayout()
        Me.OOCGroup.SuspendLayout()
        Me.AnalysisGroup.SuspendLayout()
        Me.AdvGroup.SuspendLayout()
        Me.SpecialGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Tab1
        '
        Me.Tab1.ControlId.ControlIdType = Microsoft.Office.Tools.Ribbon.RibbonControlIdType.Office
        Me.Tab1.Groups.Add(Me.BasicChartsGroup)
        Me.Tab1.Groups.Add(Me.LimitsGroup)
        Me.Tab1.Groups.Add(Me.OOCGroup)
        Me.Tab1.Groups.Add(Me.AnalysisGroup)
        Me.Tab1.Groups.Add(Me.AdvGroup)
        Me.Tab1.Groups.Add(Me.SpecialGroup)
        Me.Tab1.Label = "SPC Charts"
        Me.Tab1.Name = "Tab1"
        '
        'BasicChartsGroup
        '
        Me.BasicChartsGroup.Items.Add(Me.BasicMenu)
        Me.BasicChartsGroup.Label = "Basic Charts"
        Me.BasicChartsGroup.Name = "BasicChartsGroup"
        '
        'BasicMenu
        '
        Me.BasicMenu.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.BasicMenu.Image = CType(resources.GetObject("BasicMenu.Image"), System.Drawing.Image)
        Me.BasicMenu.Items.Add(Me.pButton)
        Me.BasicMenu.Items.Add(Me.npButton)
        Me.BasicMenu.Items.Add(Me.Separator1)
        Me.BasicMenu.Items.Add(Me.cButton)
        Me.BasicMenu.Items.Add(Me.uButton)
        Me.BasicMenu.Items.Add(Me.Separator2)
        Me.BasicMenu.Items.Add(Me.xsButton)
        Me.BasicMenu.Items.Add(Me.xrButton)
        Me.BasicMenu.Items.Add(Me.Separator4)
        Me.BasicMenu.Items.Add(Me.IMRButton)
        Me.BasicMenu.Label = "Basic Charts"
        Me.BasicMenu.Name = "BasicMenu"
        Me.BasicMenu.ShowImage = True
        '
        'pButton
        '
        Me.pButton.Label = "p"
        Me.pButton.Name = "pButton"
        Me.pButton.ShowImage = True
        '
        'npButton
        '
        Me.npButton.Label = "np"
        Me.npButton.Name = "npButton"
        Me.npButton.ShowImage = True
        '
        'Separator1
        '
        Me.Separator1.Name = "Separator1"
        '
        'cButton
        '
        Me.cButton.Label = "c"
        Me.cButton.Name = "cButton"
        Me.cButton.ShowImage = True
        '
        'uButton
        '
        Me.uButton.Label = "u"
        Me.uButton.Name = "uButton"
        Me.uButton.ShowImage = True
        '
        'Separator2
        '
        Me.Separator2.Name = "Separator2"
        '
        'xsButton
        '
        Me.xsButton.Label = "x̅ + s"
        Me.xsButton.Name = "xsButton"
        Me.xsButton.ShowImage = True
        '
        'xrButton
        '
        Me.xrButton.Label = "x̅ + r"
        Me.xrButton.Name = "xrButton"
        Me.xrButton.ShowImage = True
        '
        'Separator4
        '
        Me.Separator4.Name = "Separator4"
        '
        'IMRButton
        '
        Me.IMRButton.Label = "IMR"
        Me.IMRButton.Name = "IMRButton"
        Me.IMRButton.ShowImage = True
        '
        'LimitsGroup
        '
        Me.LimitsGroup.Items.Add(Me.limitsButton)
        Me.LimitsGroup.Items.Add(Me.convertChartButton)
        Me.LimitsGroup.Label = "Modifications"
        Me.LimitsGroup.Name = "LimitsGroup"
        '
        'limitsButton
        '
        Me.limitsButton.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.limitsButton.Enabled = False
        Me.limitsButton.Image = CType(resources.GetObject("limitsButton.Image"), System.Drawing.Image)
        Me.limitsButton.Label = "Modify Charts"
        Me.limitsButton.Name = "limitsButton"
        Me.limitsButton.ShowImage = True
        '
        'convertChartButton
        '
        Me.convertChartButton.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.convertChartButton.Enabled = False
        Me.convertChartButton.Label = "Convert Chart"
        Me.convertChartButton.Name = "convertChartButton"
        Me.convertChartButton.ShowImage = True
        '
        'OOCGroup
        '
        Me.OOCGroup.Items.Add(Me.oocRegButton)
        Me.OOCGroup.Items.Add(Me.suppRulesButton)
        Me.OOCGroup.Label = "Out of Control "
        Me.OOCGroup.Name = "OOCGroup"
        '
        'oocRegButton
        '
        Me.oocRegButton.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.oocRegButton.Enabled = False
        Me.oocRegButton.Image = CType(resources.GetObject("oocRegButton.Image"), System.Drawing.Image)
        Me.oocRegButton.Label = "Outside of Limits"
        Me.oocRegButton.Name = "oocRegButton"
        Me.oocRegButton.ShowImage = True
        '
        'suppRulesButton
        '
        Me.suppRulesButton.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.suppRulesButton.Enabled = False
        Me.suppRulesButton.Image = CType(resources.GetObject("suppRulesButton.Image"), System.Drawing.Image)
        Me.suppRulesButton.Label = "Supplementary Rules"
        Me.suppRulesButton.Name = "suppRulesButton"
        Me.suppRulesButton.ShowImage = True
        '
        'AnalysisGroup
        '
        Me.AnalysisGroup.Items.Add(Me.avgRunButton)
        Me.AnalysisGroup.Items.Add(Me.sampleSizeButton)
        Me.AnalysisGroup.Items.Add(Me.chgPntButton)
        Me.AnalysisGroup.Label = "Analysis"
        Me.AnalysisGroup.Name = "AnalysisGroup"
        '
        'avgRunButton
        '
        Me.avgRunButton.Enabled = False
        Me.avgRunButton.Label = "Average Run Length"
        Me.avgRunButton.Name = "avgRunButton"
        '
        'sampleSizeButton
        '
        Me.sampleSizeButton.Enabled = False
        Me.sampleSizeButton.Label = "Sample Size Check"
        Me.sampleSizeButton.Name = "sampleSizeButton"
        '
        'chgPntButton
        '
        Me.chgPntButton.Enabled = False
        Me.chgPntButton.Label = "Change Point Estimation"
        Me.chgPntButton.Name = "chgPntButton"
        '
        'AdvGroup
        '
        Me.AdvGroup.Items.Add(Me.AdvMenu)
        Me.AdvGroup.Label = "Advanced Charts"
        Me.AdvGroup.Name = "AdvGroup"
        '
        'AdvMenu
        '
        Me.AdvMenu.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.AdvMenu.Enabled = False
        Me.AdvMenu.Image = CType(resources.GetObject("AdvMenu.Image"), System.Drawing.Image)
        Me.AdvMenu.Items.Add(Me.ewmaButton)
        Me.AdvMenu.Items.Add(Me.maButton)
        Me.AdvMenu.Items.Add(Me.cusumButton)
        Me.AdvMenu.Items.Add(Me.cuscoreButton)
        Me.AdvMenu.Label = "Advanced Charts"
        Me.AdvMenu.Name = "AdvMenu"
        Me.AdvMenu.ShowImage = True
        '
        'ewmaButton
        '
        Me.ewmaButton.Label = "EWMA"
        Me.ewmaButton.Name = "ewmaButton"
        Me.ewmaButton.ShowImage = True
        '
        'maButton
        '
        Me.maButton.Label = "MA"
        Me.maButton.Name = "maButton"
        Me.maButton.ShowImage = True
        '
        'cusumButton
        '
        Me.cusumButton.Label = "CUSUM"
        Me.cusumButton.Name = "cusumButton"
        Me.cusumButton.ShowImage = True
        '
        'cuscoreButton
        '
        Me.cuscoreButton.Label = "CUSCORE"
        Me.cuscoreButton.Name = "cuscoreButton"
        Me.cuscoreButton.ShowImage = True
        '
        'SpecialGroup
        '
        Me.SpecialGroup.Items.Add(Me.SpecialMenu)
        Me.SpecialGroup.Label = "Special Charts"
        Me.SpecialGroup.Name = "SpecialGroup"
        '
        'SpecialMenu
        '
        Me.SpecialMenu.ControlSize = Microsoft.Office.Core.RibbonControlSize.RibbonControlSizeLarge
        Me.SpecialMenu.Image = CType(resources.GetObject("SpecialMenu.Image"), System.Drawing.Image)
        Me.SpecialMenu.Items.Add(Me.gButton)
        Me.SpecialMenu.Items.Add(Me.hButton)
        Me.SpecialMenu.Items.Add(Me.Separator3)
        Me.SpecialMenu.Items.Add(Me.zButton)
        Me.SpecialMenu.Items.Add(Me.Separator5)
        Me.SpecialMenu.Items.Add(Me.startupButton)
        Me.SpecialMenu.Label = "Special Purpose Charts"
        Me.SpecialMenu.Name = "SpecialMenu"
        Me.SpecialMenu.ShowImage = True
        '
        'gButton
        '
        Me.gButton.Label = "g"
        Me.gButton.Name = "gButton"
        Me.gButton.ShowImage = True
        '
        'hButton
        '
        Me.hButton.Label = "h"
        Me.hButton.Name = "hButton"
        Me.hButton.ShowImage = True
        '
        'Separator3
        '
        Me.Separator3.Name = "Separator3"
        '
        'zButton
        '
        Me.zButton.Label = "z"
        Me.zButton.Name = "zButton"
        Me.zButton.ShowImage = True
        '
        'Separator5
        '
        Me.Separator5.Name = "Separator5"
        '
        'startupButton
        '
        Me.startupButton.Label = "Startup"
        Me.startupButton.Name = "startupButton"
        Me.startupButton.ShowImage = True
        '
        'SPCRibbon
        '
        Me.Name = "SPCRibbon"
        Me.RibbonType = "Microsoft.Excel.Workbook"
        Me.Tabs.Add(Me.Tab1)
        Me.Tab1.ResumeLayout(False)
        Me.Tab1.PerformLayout()
        Me.BasicChartsGroup.ResumeLayout(False)
        Me.BasicChartsGroup.PerformLayout()
        Me.LimitsGroup.ResumeLayout(False)
        Me.LimitsGroup.PerformLayout()
        Me.OOCGroup.ResumeLayout(False)
        Me.OOCGroup.PerformLayout()
        Me.AnalysisGroup.ResumeLayout(False)
        Me.AnalysisGroup.PerformLayout()
        Me.AdvGroup.ResumeLayout(False)
        Me.AdvGroup.PerformLayout()
        Me.SpecialGroup.ResumeLayout(False)
        Me.SpecialGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Tab1 As Microsoft.Office.Tools.Ribbon.RibbonTab
    Friend WithEvents BasicChartsGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents BasicMenu As Microsoft.Office.Tools.Ribbon.RibbonMenu
    Friend WithEvents pButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents npButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Separator1 As Microsoft.Office.Tools.Ribbon.RibbonSeparator
    Friend WithEvents cButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents uButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Separator2 As Microsoft.Office.Tools.Ribbon.RibbonSeparator
    Friend WithEvents xsButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents xrButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Separator4 As Microsoft.Office.Tools.Ribbon.RibbonSeparator
    Friend WithEvents IMRButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents LimitsGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents limitsButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents convertChartButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents OOCGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents oocRegButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents suppRulesButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents AnalysisGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents avgRunButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents sampleSizeButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents chgPntButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents AdvGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents AdvMenu As Microsoft.Office.Tools.Ribbon.RibbonMenu
    Friend WithEvents ewmaButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents maButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents cusumButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents cuscoreButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents SpecialGroup As Microsoft.Office.Tools.Ribbon.RibbonGroup
    Friend WithEvents SpecialMenu As Microsoft.Office.Tools.Ribbon.RibbonMenu
    Friend WithEvents gButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents hButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Separator3 As Microsoft.Office.Tools.Ribbon.RibbonSeparator
    Friend WithEvents zButton As Microsoft.Office.Tools.Ribbon.RibbonButton
    Friend WithEvents Separator5 As Microsoft.Office.Tools.Ribbon.RibbonSeparator
    Friend WithEvents startupButton As Microsoft.Office.Tools.Ribbon.RibbonButton
End Class
