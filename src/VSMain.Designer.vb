<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VSMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VSMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangeSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintChartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlackWhitePrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColorPrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportSTABLFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportAutoCADFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportSTABLFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportAutoCADFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReScaleProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LimitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnbondedNailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BondedNailStripToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeoFabricToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SRWallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShoringPileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.GeoFabricArrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NailArrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuickSlopeGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WallProfileGeneratorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CircularFailureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TranslationalFailureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UserDefinedFailureToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DirectSlideOverFabricToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.UnreinforcedSRWallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReinforcedSRWallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SingleMSEWallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TieredMSEWallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ShoringDesignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeepageAnalysisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LRFDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RSSLRFDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSELRFDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeismicToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBasedHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TutorialVideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.LanguageSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutVisualSlopeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ProfileToolStripMenuItem, Me.AnalysisToolStripMenuItem, Me.LRFDToolStripMenuItem, Me.SeismicToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1100, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripMenuItem1, Me.ChangeSettingsToolStripMenuItem, Me.ToolStripMenuItem2, Me.PrintChartToolStripMenuItem, Me.PrintReportToolStripMenuItem, Me.ToolStripMenuItem3, Me.ImportToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ReScaleProfileToolStripMenuItem, Me.ToolStripMenuItem4, Me.ExitToolStripMenuItem, Me.ToolStripMenuItem5, Me.RecentFilesToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.NewToolStripMenuItem.Text = "&New"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaveAsToolStripMenuItem.Text = "Save &As"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(157, 6)
        '
        'ChangeSettingsToolStripMenuItem
        '
        Me.ChangeSettingsToolStripMenuItem.Name = "ChangeSettingsToolStripMenuItem"
        Me.ChangeSettingsToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ChangeSettingsToolStripMenuItem.Text = "&Change Settings"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(157, 6)
        '
        'PrintChartToolStripMenuItem
        '
        Me.PrintChartToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlackWhitePrintToolStripMenuItem, Me.ColorPrintToolStripMenuItem})
        Me.PrintChartToolStripMenuItem.Name = "PrintChartToolStripMenuItem"
        Me.PrintChartToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintChartToolStripMenuItem.Text = "&Print Chart"
        '
        'BlackWhitePrintToolStripMenuItem
        '
        Me.BlackWhitePrintToolStripMenuItem.Name = "BlackWhitePrintToolStripMenuItem"
        Me.BlackWhitePrintToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.BlackWhitePrintToolStripMenuItem.Text = "Black White Print"
        '
        'ColorPrintToolStripMenuItem
        '
        Me.ColorPrintToolStripMenuItem.Name = "ColorPrintToolStripMenuItem"
        Me.ColorPrintToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ColorPrintToolStripMenuItem.Text = "Color Print"
        '
        'PrintReportToolStripMenuItem
        '
        Me.PrintReportToolStripMenuItem.Name = "PrintReportToolStripMenuItem"
        Me.PrintReportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.PrintReportToolStripMenuItem.Text = "Print &Report"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(157, 6)
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportSTABLFileToolStripMenuItem, Me.ImportAutoCADFileToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ImportToolStripMenuItem.Text = "&Import..."
        '
        'ImportSTABLFileToolStripMenuItem
        '
        Me.ImportSTABLFileToolStripMenuItem.Name = "ImportSTABLFileToolStripMenuItem"
        Me.ImportSTABLFileToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImportSTABLFileToolStripMenuItem.Text = "Import S&TABL File"
        '
        'ImportAutoCADFileToolStripMenuItem
        '
        Me.ImportAutoCADFileToolStripMenuItem.Name = "ImportAutoCADFileToolStripMenuItem"
        Me.ImportAutoCADFileToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ImportAutoCADFileToolStripMenuItem.Text = "Import AutoCA&D File"
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportSTABLFileToolStripMenuItem, Me.ExportAutoCADFileToolStripMenuItem})
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ExportToolStripMenuItem.Text = "&Export.."
        '
        'ExportSTABLFileToolStripMenuItem
        '
        Me.ExportSTABLFileToolStripMenuItem.Name = "ExportSTABLFileToolStripMenuItem"
        Me.ExportSTABLFileToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ExportSTABLFileToolStripMenuItem.Text = "Export S&TABL File"
        '
        'ExportAutoCADFileToolStripMenuItem
        '
        Me.ExportAutoCADFileToolStripMenuItem.Name = "ExportAutoCADFileToolStripMenuItem"
        Me.ExportAutoCADFileToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ExportAutoCADFileToolStripMenuItem.Text = "Export AutoCAD File"
        '
        'ReScaleProfileToolStripMenuItem
        '
        Me.ReScaleProfileToolStripMenuItem.Name = "ReScaleProfileToolStripMenuItem"
        Me.ReScaleProfileToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ReScaleProfileToolStripMenuItem.Text = "Re-Scale Profile"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(157, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(157, 6)
        '
        'RecentFilesToolStripMenuItem
        '
        Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
        Me.RecentFilesToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.RecentFilesToolStripMenuItem.Text = "Recent Files"
        '
        'ProfileToolStripMenuItem
        '
        Me.ProfileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectorToolStripMenuItem, Me.LineToolStripMenuItem, Me.WaterToolStripMenuItem, Me.LoadToolStripMenuItem, Me.LimitToolStripMenuItem, Me.UnbondedNailToolStripMenuItem, Me.BondedNailStripToolStripMenuItem, Me.GeoFabricToolStripMenuItem, Me.SRWallToolStripMenuItem, Me.ShoringPileToolStripMenuItem, Me.ToolStripMenuItem7, Me.GeoFabricArrayToolStripMenuItem, Me.NailArrayToolStripMenuItem, Me.QuickSlopeGeneratorToolStripMenuItem, Me.WallProfileGeneratorToolStripMenuItem})
        Me.ProfileToolStripMenuItem.Name = "ProfileToolStripMenuItem"
        Me.ProfileToolStripMenuItem.Size = New System.Drawing.Size(53, 20)
        Me.ProfileToolStripMenuItem.Text = "&Profile"
        '
        'SelectorToolStripMenuItem
        '
        Me.SelectorToolStripMenuItem.Name = "SelectorToolStripMenuItem"
        Me.SelectorToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SelectorToolStripMenuItem.Text = "&Selector"
        '
        'LineToolStripMenuItem
        '
        Me.LineToolStripMenuItem.Name = "LineToolStripMenuItem"
        Me.LineToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LineToolStripMenuItem.Text = "&Line"
        '
        'WaterToolStripMenuItem
        '
        Me.WaterToolStripMenuItem.Name = "WaterToolStripMenuItem"
        Me.WaterToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.WaterToolStripMenuItem.Text = "&Water"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LoadToolStripMenuItem.Text = "L&oad"
        '
        'LimitToolStripMenuItem
        '
        Me.LimitToolStripMenuItem.Name = "LimitToolStripMenuItem"
        Me.LimitToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.LimitToolStripMenuItem.Text = "L&imit"
        '
        'UnbondedNailToolStripMenuItem
        '
        Me.UnbondedNailToolStripMenuItem.Name = "UnbondedNailToolStripMenuItem"
        Me.UnbondedNailToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.UnbondedNailToolStripMenuItem.Text = "&Unbonded Nail"
        '
        'BondedNailStripToolStripMenuItem
        '
        Me.BondedNailStripToolStripMenuItem.Name = "BondedNailStripToolStripMenuItem"
        Me.BondedNailStripToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.BondedNailStripToolStripMenuItem.Text = "&Bonded Nail/Strip"
        '
        'GeoFabricToolStripMenuItem
        '
        Me.GeoFabricToolStripMenuItem.Name = "GeoFabricToolStripMenuItem"
        Me.GeoFabricToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GeoFabricToolStripMenuItem.Text = "&Geo-Fabric"
        '
        'SRWallToolStripMenuItem
        '
        Me.SRWallToolStripMenuItem.Name = "SRWallToolStripMenuItem"
        Me.SRWallToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.SRWallToolStripMenuItem.Text = "S&RWall"
        '
        'ShoringPileToolStripMenuItem
        '
        Me.ShoringPileToolStripMenuItem.Name = "ShoringPileToolStripMenuItem"
        Me.ShoringPileToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.ShoringPileToolStripMenuItem.Text = "S&horing Pile"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(189, 6)
        '
        'GeoFabricArrayToolStripMenuItem
        '
        Me.GeoFabricArrayToolStripMenuItem.Name = "GeoFabricArrayToolStripMenuItem"
        Me.GeoFabricArrayToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.GeoFabricArrayToolStripMenuItem.Text = "Geo-&Fabric Array "
        '
        'NailArrayToolStripMenuItem
        '
        Me.NailArrayToolStripMenuItem.Name = "NailArrayToolStripMenuItem"
        Me.NailArrayToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.NailArrayToolStripMenuItem.Text = "&Nail Array"
        '
        'QuickSlopeGeneratorToolStripMenuItem
        '
        Me.QuickSlopeGeneratorToolStripMenuItem.Name = "QuickSlopeGeneratorToolStripMenuItem"
        Me.QuickSlopeGeneratorToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.QuickSlopeGeneratorToolStripMenuItem.Text = "&Quick Slope Generator"
        '
        'WallProfileGeneratorToolStripMenuItem
        '
        Me.WallProfileGeneratorToolStripMenuItem.Name = "WallProfileGeneratorToolStripMenuItem"
        Me.WallProfileGeneratorToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.WallProfileGeneratorToolStripMenuItem.Text = "&Wall Profile Generator"
        '
        'AnalysisToolStripMenuItem
        '
        Me.AnalysisToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CircularFailureToolStripMenuItem, Me.TranslationalFailureToolStripMenuItem, Me.UserDefinedFailureToolStripMenuItem, Me.DirectSlideOverFabricToolStripMenuItem, Me.ToolStripMenuItem8, Me.UnreinforcedSRWallToolStripMenuItem, Me.ReinforcedSRWallToolStripMenuItem, Me.ToolStripMenuItem9, Me.ShoringDesignToolStripMenuItem, Me.ToolStripMenuItem10, Me.SeepageAnalysisToolStripMenuItem})
        Me.AnalysisToolStripMenuItem.Name = "AnalysisToolStripMenuItem"
        Me.AnalysisToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.AnalysisToolStripMenuItem.Text = "&Analysis"
        '
        'CircularFailureToolStripMenuItem
        '
        Me.CircularFailureToolStripMenuItem.Name = "CircularFailureToolStripMenuItem"
        Me.CircularFailureToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.CircularFailureToolStripMenuItem.Text = "&Circular Failure"
        '
        'TranslationalFailureToolStripMenuItem
        '
        Me.TranslationalFailureToolStripMenuItem.Name = "TranslationalFailureToolStripMenuItem"
        Me.TranslationalFailureToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.TranslationalFailureToolStripMenuItem.Text = "&Translational Failure"
        '
        'UserDefinedFailureToolStripMenuItem
        '
        Me.UserDefinedFailureToolStripMenuItem.Name = "UserDefinedFailureToolStripMenuItem"
        Me.UserDefinedFailureToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UserDefinedFailureToolStripMenuItem.Text = "&User Defined Failure"
        '
        'DirectSlideOverFabricToolStripMenuItem
        '
        Me.DirectSlideOverFabricToolStripMenuItem.Name = "DirectSlideOverFabricToolStripMenuItem"
        Me.DirectSlideOverFabricToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.DirectSlideOverFabricToolStripMenuItem.Text = "&Direct Slide Over Fabric"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(193, 6)
        '
        'UnreinforcedSRWallToolStripMenuItem
        '
        Me.UnreinforcedSRWallToolStripMenuItem.Name = "UnreinforcedSRWallToolStripMenuItem"
        Me.UnreinforcedSRWallToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.UnreinforcedSRWallToolStripMenuItem.Text = "&Unreinforced MSE Wall"
        '
        'ReinforcedSRWallToolStripMenuItem
        '
        Me.ReinforcedSRWallToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SingleMSEWallToolStripMenuItem, Me.TieredMSEWallToolStripMenuItem})
        Me.ReinforcedSRWallToolStripMenuItem.Name = "ReinforcedSRWallToolStripMenuItem"
        Me.ReinforcedSRWallToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ReinforcedSRWallToolStripMenuItem.Text = "&Reinforced MSE Wall"
        '
        'SingleMSEWallToolStripMenuItem
        '
        Me.SingleMSEWallToolStripMenuItem.Name = "SingleMSEWallToolStripMenuItem"
        Me.SingleMSEWallToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.SingleMSEWallToolStripMenuItem.Text = "Single MSE Wall"
        '
        'TieredMSEWallToolStripMenuItem
        '
        Me.TieredMSEWallToolStripMenuItem.Name = "TieredMSEWallToolStripMenuItem"
        Me.TieredMSEWallToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.TieredMSEWallToolStripMenuItem.Text = "Tiered MSE Wall"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(193, 6)
        '
        'ShoringDesignToolStripMenuItem
        '
        Me.ShoringDesignToolStripMenuItem.Name = "ShoringDesignToolStripMenuItem"
        Me.ShoringDesignToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.ShoringDesignToolStripMenuItem.Text = "&Shoring Design"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(193, 6)
        '
        'SeepageAnalysisToolStripMenuItem
        '
        Me.SeepageAnalysisToolStripMenuItem.Name = "SeepageAnalysisToolStripMenuItem"
        Me.SeepageAnalysisToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
        Me.SeepageAnalysisToolStripMenuItem.Text = "S&eepage Analysis"
        '
        'LRFDToolStripMenuItem
        '
        Me.LRFDToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RSSLRFDToolStripMenuItem, Me.MSELRFDToolStripMenuItem})
        Me.LRFDToolStripMenuItem.Name = "LRFDToolStripMenuItem"
        Me.LRFDToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.LRFDToolStripMenuItem.Text = "&LRFD"
        '
        'RSSLRFDToolStripMenuItem
        '
        Me.RSSLRFDToolStripMenuItem.Name = "RSSLRFDToolStripMenuItem"
        Me.RSSLRFDToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.RSSLRFDToolStripMenuItem.Text = "&RSS LRFD"
        '
        'MSELRFDToolStripMenuItem
        '
        Me.MSELRFDToolStripMenuItem.Name = "MSELRFDToolStripMenuItem"
        Me.MSELRFDToolStripMenuItem.Size = New System.Drawing.Size(127, 22)
        Me.MSELRFDToolStripMenuItem.Text = "&MSE LRFD"
        '
        'SeismicToolStripMenuItem
        '
        Me.SeismicToolStripMenuItem.Name = "SeismicToolStripMenuItem"
        Me.SeismicToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.SeismicToolStripMenuItem.Text = "&Seismic"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebBasedHelpToolStripMenuItem, Me.UsersManualToolStripMenuItem, Me.ToolStripSeparator1, Me.TutorialVideosToolStripMenuItem, Me.ToolStripMenuItem11, Me.LanguageSettingToolStripMenuItem, Me.ToolStripMenuItem12, Me.AboutVisualSlopeToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'WebBasedHelpToolStripMenuItem
        '
        Me.WebBasedHelpToolStripMenuItem.Name = "WebBasedHelpToolStripMenuItem"
        Me.WebBasedHelpToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.WebBasedHelpToolStripMenuItem.Text = "&Web Based Help"
        '
        'UsersManualToolStripMenuItem
        '
        Me.UsersManualToolStripMenuItem.Name = "UsersManualToolStripMenuItem"
        Me.UsersManualToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.UsersManualToolStripMenuItem.Text = "&User's Manual"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(170, 6)
        '
        'TutorialVideosToolStripMenuItem
        '
        Me.TutorialVideosToolStripMenuItem.Name = "TutorialVideosToolStripMenuItem"
        Me.TutorialVideosToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.TutorialVideosToolStripMenuItem.Text = "&Tutorial Videos"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(170, 6)
        '
        'LanguageSettingToolStripMenuItem
        '
        Me.LanguageSettingToolStripMenuItem.Name = "LanguageSettingToolStripMenuItem"
        Me.LanguageSettingToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.LanguageSettingToolStripMenuItem.Text = "&Language Setting"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(170, 6)
        '
        'AboutVisualSlopeToolStripMenuItem
        '
        Me.AboutVisualSlopeToolStripMenuItem.Name = "AboutVisualSlopeToolStripMenuItem"
        Me.AboutVisualSlopeToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.AboutVisualSlopeToolStripMenuItem.Text = "&About Visual Slope"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(23, 23)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripSeparator2, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripSeparator3, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripSeparator4, Me.ToolStripButton21, Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripSeparator5})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1100, 30)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton1.Text = "New"
        Me.ToolStripButton1.ToolTipText = "New"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton2.Text = "Open"
        Me.ToolStripButton2.ToolTipText = "Open"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton3.Text = "Save"
        Me.ToolStripButton3.ToolTipText = "Save"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton4.Text = "Print"
        Me.ToolStripButton4.ToolTipText = "Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton5.Text = "Select"
        Me.ToolStripButton5.ToolTipText = "Select"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton6.Text = "Zoom In"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton7.Text = "Zoom Out"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton8.Text = "Pan"
        Me.ToolStripButton8.ToolTipText = "Pan"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton9.Text = "Undo"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton10.Text = "Flip"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton11.Text = "ToolStripButton11"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton12.Text = "ToolStripButton12"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton13.Text = "ToolStripButton13"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton14.Text = "ToolStripButton14"
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton15.Text = "ToolStripButton15"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton16.Text = "ToolStripButton16"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton17.Text = "ToolStripButton17"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton18.Text = "ToolStripButton18"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton19.Text = "ToolStripButton19"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton20.Text = "ToolStripButton20"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 30)
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton21.Text = "ToolStripButton21"
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton22.Text = "ToolStripButton22"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton23.Text = "ToolStripButton23"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(27, 27)
        Me.ToolStripButton24.Text = "ToolStripButton24"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 30)
        '
        'VSMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 521)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "VSMain"
        Me.Text = "Visual Slope V5.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ChangeSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintChartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BlackWhitePrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportSTABLFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImportAutoCADFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportSTABLFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportAutoCADFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReScaleProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RecentFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProfileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LimitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnbondedNailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BondedNailStripToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeoFabricToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SRWallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShoringPileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GeoFabricArrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NailArrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuickSlopeGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WallProfileGeneratorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CircularFailureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TranslationalFailureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UserDefinedFailureToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectSlideOverFabricToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UnreinforcedSRWallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReinforcedSRWallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShoringDesignToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeepageAnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LRFDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RSSLRFDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSELRFDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeismicToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBasedHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TutorialVideosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LanguageSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutVisualSlopeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SingleMSEWallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TieredMSEWallToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton21 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton22 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton23 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton24 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator

End Class
