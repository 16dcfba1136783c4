<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmSupport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupport))
        Me.LstPick = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HandyLinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ADAAccessibilityGuidelinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ADAPublicROWAccessibilityGuidelinesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PELTELINDesignStandardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlansPreparationManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AASHTOWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PELTELINBasisOfEstimatesManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MUTCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeOfDesignHomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OfficeOfDesignsPublicationsListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SHSMHomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ECSOCADDResourcesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventsAndPresentationsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CADDProductionCriteriaHandbookCPCHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PELTELINCivil3DWorkFlowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FDOTC3DPostedWebinarsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BRIRINIXHomePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BRIRINIXPublicationsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StateOfFloridaCountyMApsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BRIRINIXGoToMeetingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RequestCADDSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EmailCADDSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CADDGoToMeetingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CADDWebSiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LstPick
        '
        Me.LstPick.AllowDrop = True
        Me.LstPick.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.LstPick.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.LstPick, "LstPick")
        Me.LstPick.ForeColor = System.Drawing.SystemColors.MenuText
        Me.LstPick.HideSelection = False
        Me.LstPick.LargeImageList = Me.ImageList1
        Me.LstPick.MultiSelect = False
        Me.LstPick.Name = "LstPick"
        Me.LstPick.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        resources.ApplyResources(Me.ImageList1, "ImageList1")
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.RichTextBox1, "RichTextBox1")
        Me.RichTextBox1.ForeColor = System.Drawing.SystemColors.MenuText
        Me.RichTextBox1.Name = "RichTextBox1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HandyLinksToolStripMenuItem, Me.ECSOCADDResourcesToolStripMenuItem, Me.ToolStripMenuItem1, Me.BRIRINIXGoToMeetingToolStripMenuItem})
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'HandyLinksToolStripMenuItem
        '
        Me.HandyLinksToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.HandyLinksToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.ADAAccessibilityGuidelinesToolStripMenuItem, Me.ADAPublicROWAccessibilityGuidelinesToolStripMenuItem, Me.PELTELINDesignStandardsToolStripMenuItem, Me.PlansPreparationManualToolStripMenuItem, Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem, Me.AASHTOWebsiteToolStripMenuItem, Me.PELTELINBasisOfEstimatesManualToolStripMenuItem, Me.PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem, Me.MUTCDToolStripMenuItem, Me.OfficeOfDesignHomePageToolStripMenuItem, Me.OfficeOfDesignsPublicationsListToolStripMenuItem, Me.SHSMHomePageToolStripMenuItem})
        resources.ApplyResources(Me.HandyLinksToolStripMenuItem, "HandyLinksToolStripMenuItem")
        Me.HandyLinksToolStripMenuItem.Name = "HandyLinksToolStripMenuItem"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ADAAccessibilityGuidelinesToolStripMenuItem
        '
        Me.ADAAccessibilityGuidelinesToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ADAAccessibilityGuidelinesToolStripMenuItem.Name = "ADAAccessibilityGuidelinesToolStripMenuItem"
        resources.ApplyResources(Me.ADAAccessibilityGuidelinesToolStripMenuItem, "ADAAccessibilityGuidelinesToolStripMenuItem")
        '
        'ADAPublicROWAccessibilityGuidelinesToolStripMenuItem
        '
        Me.ADAPublicROWAccessibilityGuidelinesToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ADAPublicROWAccessibilityGuidelinesToolStripMenuItem.Name = "ADAPublicROWAccessibilityGuidelinesToolStripMenuItem"
        resources.ApplyResources(Me.ADAPublicROWAccessibilityGuidelinesToolStripMenuItem, "ADAPublicROWAccessibilityGuidelinesToolStripMenuItem")
        '
        'PELTELINDesignStandardsToolStripMenuItem
        '
        Me.PELTELINDesignStandardsToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PELTELINDesignStandardsToolStripMenuItem.Name = "PELTELINDesignStandardsToolStripMenuItem"
        resources.ApplyResources(Me.PELTELINDesignStandardsToolStripMenuItem, "PELTELINDesignStandardsToolStripMenuItem")
        '
        'PlansPreparationManualToolStripMenuItem
        '
        Me.PlansPreparationManualToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PlansPreparationManualToolStripMenuItem.Name = "PlansPreparationManualToolStripMenuItem"
        resources.ApplyResources(Me.PlansPreparationManualToolStripMenuItem, "PlansPreparationManualToolStripMenuItem")
        '
        'ExplorPELTELIN2014C3dDirectoryToolStripMenuItem
        '
        Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem.CheckOnClick = True
        Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem.Name = "ExplorPELTELIN2014C3dDirectoryToolStripMenuItem"
        resources.ApplyResources(Me.ExplorPELTELIN2014C3dDirectoryToolStripMenuItem, "ExplorPELTELIN2014C3dDirectoryToolStripMenuItem")
        '
        'AASHTOWebsiteToolStripMenuItem
        '
        Me.AASHTOWebsiteToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.AASHTOWebsiteToolStripMenuItem.Name = "AASHTOWebsiteToolStripMenuItem"
        resources.ApplyResources(Me.AASHTOWebsiteToolStripMenuItem, "AASHTOWebsiteToolStripMenuItem")
        '
        'PELTELINBasisOfEstimatesManualToolStripMenuItem
        '
        Me.PELTELINBasisOfEstimatesManualToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PELTELINBasisOfEstimatesManualToolStripMenuItem.Name = "PELTELINBasisOfEstimatesManualToolStripMenuItem"
        resources.ApplyResources(Me.PELTELINBasisOfEstimatesManualToolStripMenuItem, "PELTELINBasisOfEstimatesManualToolStripMenuItem")
        '
        'PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem
        '
        Me.PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem.Name = "PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem"
        resources.ApplyResources(Me.PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem, "PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem")
        '
        'MUTCDToolStripMenuItem
        '
        Me.MUTCDToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MUTCDToolStripMenuItem.Name = "MUTCDToolStripMenuItem"
        resources.ApplyResources(Me.MUTCDToolStripMenuItem, "MUTCDToolStripMenuItem")
        '
        'OfficeOfDesignHomePageToolStripMenuItem
        '
        Me.OfficeOfDesignHomePageToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.OfficeOfDesignHomePageToolStripMenuItem.Name = "OfficeOfDesignHomePageToolStripMenuItem"
        resources.ApplyResources(Me.OfficeOfDesignHomePageToolStripMenuItem, "OfficeOfDesignHomePageToolStripMenuItem")
        '
        'OfficeOfDesignsPublicationsListToolStripMenuItem
        '
        Me.OfficeOfDesignsPublicationsListToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.OfficeOfDesignsPublicationsListToolStripMenuItem.Name = "OfficeOfDesignsPublicationsListToolStripMenuItem"
        resources.ApplyResources(Me.OfficeOfDesignsPublicationsListToolStripMenuItem, "OfficeOfDesignsPublicationsListToolStripMenuItem")
        '
        'SHSMHomePageToolStripMenuItem
        '
        Me.SHSMHomePageToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SHSMHomePageToolStripMenuItem.Name = "SHSMHomePageToolStripMenuItem"
        resources.ApplyResources(Me.SHSMHomePageToolStripMenuItem, "SHSMHomePageToolStripMenuItem")
        '
        'ECSOCADDResourcesToolStripMenuItem
        '
        Me.ECSOCADDResourcesToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ECSOCADDResourcesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EventsAndPresentationsToolStripMenuItem, Me.CADDProductionCriteriaHandbookCPCHToolStripMenuItem, Me.PELTELINCivil3DWorkFlowsToolStripMenuItem, Me.FDOTC3DPostedWebinarsToolStripMenuItem, Me.BRIRINIXHomePageToolStripMenuItem, Me.BRIRINIXPublicationsToolStripMenuItem1, Me.StateOfFloridaCountyMApsToolStripMenuItem1})
        resources.ApplyResources(Me.ECSOCADDResourcesToolStripMenuItem, "ECSOCADDResourcesToolStripMenuItem")
        Me.ECSOCADDResourcesToolStripMenuItem.Name = "ECSOCADDResourcesToolStripMenuItem"
        '
        'EventsAndPresentationsToolStripMenuItem
        '
        Me.EventsAndPresentationsToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.EventsAndPresentationsToolStripMenuItem.Name = "EventsAndPresentationsToolStripMenuItem"
        resources.ApplyResources(Me.EventsAndPresentationsToolStripMenuItem, "EventsAndPresentationsToolStripMenuItem")
        '
        'CADDProductionCriteriaHandbookCPCHToolStripMenuItem
        '
        Me.CADDProductionCriteriaHandbookCPCHToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CADDProductionCriteriaHandbookCPCHToolStripMenuItem.Name = "CADDProductionCriteriaHandbookCPCHToolStripMenuItem"
        resources.ApplyResources(Me.CADDProductionCriteriaHandbookCPCHToolStripMenuItem, "CADDProductionCriteriaHandbookCPCHToolStripMenuItem")
        '
        'PELTELINCivil3DWorkFlowsToolStripMenuItem
        '
        Me.PELTELINCivil3DWorkFlowsToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.PELTELINCivil3DWorkFlowsToolStripMenuItem.Name = "PELTELINCivil3DWorkFlowsToolStripMenuItem"
        resources.ApplyResources(Me.PELTELINCivil3DWorkFlowsToolStripMenuItem, "PELTELINCivil3DWorkFlowsToolStripMenuItem")
        '
        'FDOTC3DPostedWebinarsToolStripMenuItem
        '
        Me.FDOTC3DPostedWebinarsToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.FDOTC3DPostedWebinarsToolStripMenuItem.Name = "FDOTC3DPostedWebinarsToolStripMenuItem"
        resources.ApplyResources(Me.FDOTC3DPostedWebinarsToolStripMenuItem, "FDOTC3DPostedWebinarsToolStripMenuItem")
        '
        'BRIRINIXHomePageToolStripMenuItem
        '
        Me.BRIRINIXHomePageToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BRIRINIXHomePageToolStripMenuItem.Name = "BRIRINIXHomePageToolStripMenuItem"
        resources.ApplyResources(Me.BRIRINIXHomePageToolStripMenuItem, "BRIRINIXHomePageToolStripMenuItem")
        '
        'BRIRINIXPublicationsToolStripMenuItem1
        '
        Me.BRIRINIXPublicationsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BRIRINIXPublicationsToolStripMenuItem1.Name = "BRIRINIXPublicationsToolStripMenuItem1"
        resources.ApplyResources(Me.BRIRINIXPublicationsToolStripMenuItem1, "BRIRINIXPublicationsToolStripMenuItem1")
        '
        'StateOfFloridaCountyMApsToolStripMenuItem1
        '
        Me.StateOfFloridaCountyMApsToolStripMenuItem1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.StateOfFloridaCountyMApsToolStripMenuItem1.Name = "StateOfFloridaCountyMApsToolStripMenuItem1"
        resources.ApplyResources(Me.StateOfFloridaCountyMApsToolStripMenuItem1, "StateOfFloridaCountyMApsToolStripMenuItem1")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'BRIRINIXGoToMeetingToolStripMenuItem
        '
        Me.BRIRINIXGoToMeetingToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BRIRINIXGoToMeetingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RequestCADDSupportToolStripMenuItem, Me.EmailCADDSupportToolStripMenuItem, Me.CADDGoToMeetingToolStripMenuItem, Me.CADDWebSiteToolStripMenuItem})
        resources.ApplyResources(Me.BRIRINIXGoToMeetingToolStripMenuItem, "BRIRINIXGoToMeetingToolStripMenuItem")
        Me.BRIRINIXGoToMeetingToolStripMenuItem.Name = "BRIRINIXGoToMeetingToolStripMenuItem"
        '
        'RequestCADDSupportToolStripMenuItem
        '
        Me.RequestCADDSupportToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.RequestCADDSupportToolStripMenuItem, "RequestCADDSupportToolStripMenuItem")
        Me.RequestCADDSupportToolStripMenuItem.Name = "RequestCADDSupportToolStripMenuItem"
        '
        'EmailCADDSupportToolStripMenuItem
        '
        Me.EmailCADDSupportToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.EmailCADDSupportToolStripMenuItem, "EmailCADDSupportToolStripMenuItem")
        Me.EmailCADDSupportToolStripMenuItem.Name = "EmailCADDSupportToolStripMenuItem"
        '
        'CADDGoToMeetingToolStripMenuItem
        '
        Me.CADDGoToMeetingToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.CADDGoToMeetingToolStripMenuItem, "CADDGoToMeetingToolStripMenuItem")
        Me.CADDGoToMeetingToolStripMenuItem.Name = "CADDGoToMeetingToolStripMenuItem"
        '
        'CADDWebSiteToolStripMenuItem
        '
        Me.CADDWebSiteToolStripMenuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        resources.ApplyResources(Me.CADDWebSiteToolStripMenuItem, "CADDWebSiteToolStripMenuItem")
        Me.CADDWebSiteToolStripMenuItem.Name = "CADDWebSiteToolStripMenuItem"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'cmdExit
        '
        resources.ApplyResources(Me.cmdExit, "cmdExit")
        Me.cmdExit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.cmdExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.InfoText
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'frmSupport
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.LstPick)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.SystemColors.Desktop
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSupport"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LstPick As ListView
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents RichTextBox1 As RichTextBox
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents HandyLinksToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PELTELINDesignStandardsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PlansPreparationManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents ExplorPELTELIN2014C3dDirectoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmdExit As Button
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ECSOCADDResourcesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BRIRINIXHomePageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BRIRINIXPublicationsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents CADDProductionCriteriaHandbookCPCHToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents BRIRINIXGoToMeetingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents StateOfFloridaCountyMApsToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents PELTELINCivil3DWorkFlowsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FDOTC3DPostedWebinarsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AASHTOWebsiteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents MUTCDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SHSMHomePageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PELTELINBasisOfEstimatesManualToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OfficeOfDesignHomePageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OfficeOfDesignsPublicationsListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PELTELINTrafficEngineeringAndOperationsOfficeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EventsAndPresentationsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ADAAccessibilityGuidelinesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ADAPublicROWAccessibilityGuidelinesToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RequestCADDSupportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EmailCADDSupportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CADDGoToMeetingToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CADDWebSiteToolStripMenuItem As ToolStripMenuItem
End Class
