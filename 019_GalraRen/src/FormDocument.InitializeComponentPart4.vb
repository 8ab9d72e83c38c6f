Imports LMHypKernelWrp6.COHyp
Imports MellaRex.ResCWC
Imports LMWebCreatorProjectRes6.ResProject
Imports GalraRen.ResApp
Imports LMUtilRes6.ResUtil
Imports System.DirectoryServices

Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormDocument))
        Me.C1CmdForm.Shortcut = CType(resources.GetObject("C1CmdForm.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdForm.Text = resources.GetString("C1CmdForm.Text")
        Me.C1CmdForm.ToolTipText = resources.GetString("C1CmdForm.ToolTipText")
        Me.C1CommandLink49.Command = Me.C1CmdFormField
        Me.C1CommandLink49.Text = resources.GetString("C1CommandLink49.Text")
        Me.C1CmdFormField.Category = resources.GetString("C1CmdFormField.Category")
        Me.C1CmdFormField.ImageIndex = 22
        Me.C1CmdFormField.Name = "C1CmdFormField"
        Me.C1CmdFormField.Shortcut = CType(resources.GetObject("C1CmdFormField.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFormField.Text = resources.GetString("C1CmdFormField.Text")
        Me.C1CmdFormField.ToolTipText = resources.GetString("C1CmdFormField.ToolTipText")
        Me.C1CommandLink13.Command = Me.C1CmdMetaPage
        Me.C1CommandLink13.Delimiter = True
        Me.C1CommandLink13.Text = resources.GetString("C1CommandLink13.Text")
        Me.C1CmdMetaPage.Category = resources.GetString("C1CmdMetaPage.Category")
        Me.C1CmdMetaPage.ImageIndex = 29
        Me.C1CmdMetaPage.Name = "C1CmdMetaPage"
        Me.C1CmdMetaPage.Shortcut = CType(resources.GetObject("C1CmdMetaPage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdMetaPage.Text = resources.GetString("C1CmdMetaPage.Text")
        Me.C1CmdMetaPage.ToolTipText = resources.GetString("C1CmdMetaPage.ToolTipText")
        Me.C1CommandLink12.Command = Me.C1CmdMetaProject
        Me.C1CommandLink12.Text = resources.GetString("C1CommandLink12.Text")
        Me.C1CmdMetaProject.Category = resources.GetString("C1CmdMetaProject.Category")
        Me.C1CmdMetaProject.ImageIndex = 29
        Me.C1CmdMetaProject.Name = "C1CmdMetaProject"
        Me.C1CmdMetaProject.Shortcut = CType(resources.GetObject("C1CmdMetaProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdMetaProject.Text = resources.GetString("C1CmdMetaProject.Text")
        Me.C1CmdMetaProject.ToolTipText = resources.GetString("C1CmdMetaProject.ToolTipText")
        Me.C1CommandLink47.Command = Me.C1CmdCounter
        Me.C1CommandLink47.Text = resources.GetString("C1CommandLink47.Text")
        Me.C1CmdCounter.Category = resources.GetString("C1CmdCounter.Category")
        Me.C1CmdCounter.ImageIndex = 20
        Me.C1CmdCounter.Name = "C1CmdCounter"
        Me.C1CmdCounter.Shortcut = CType(resources.GetObject("C1CmdCounter.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCounter.Text = resources.GetString("C1CmdCounter.Text")
        Me.C1CmdCounter.ToolTipText = resources.GetString("C1CmdCounter.ToolTipText")
        Me.C1CommandLink51.Command = Me.C1CmdEstat
        Me.C1CommandLink51.Text = resources.GetString("C1CommandLink51.Text")
        Me.C1CmdEstat.Category = resources.GetString("C1CmdEstat.Category")
        Me.C1CmdEstat.ImageIndex = 25
        Me.C1CmdEstat.Name = "C1CmdEstat"
        Me.C1CmdEstat.Shortcut = CType(resources.GetObject("C1CmdEstat.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEstat.Text = resources.GetString("C1CmdEstat.Text")
        Me.C1CmdEstat.ToolTipText = resources.GetString("C1CmdEstat.ToolTipText")
        Me.C1CommandLink9.Command = Me.C1CmdGroup
        Me.C1CommandLink9.Delimiter = True
        Me.C1CommandLink9.Text = resources.GetString("C1CommandLink9.Text")
        Me.C1CmdGroup.Category = resources.GetString("C1CmdGroup.Category")
        Me.C1CmdGroup.ImageIndex = 32
        Me.C1CmdGroup.Name = "C1CmdGroup"
        Me.C1CmdGroup.Shortcut = CType(resources.GetObject("C1CmdGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdGroup.Text = resources.GetString("C1CmdGroup.Text")
        Me.C1CmdGroup.ToolTipText = resources.GetString("C1CmdGroup.ToolTipText")
        Me.C1MnuFormat.Category = resources.GetString("C1MnuFormat.Category")
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink10)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink52)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink53)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink58)
        Me.C1MnuFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuFormat.Name = "C1MnuFormat"
        Me.C1MnuFormat.Shortcut = CType(resources.GetObject("C1MnuFormat.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuFormat.Text = resources.GetString("C1MnuFormat.Text")
        Me.C1MnuFormat.ToolTipText = resources.GetString("C1MnuFormat.ToolTipText")
        Me.C1CommandLink10.Command = Me.C1CmdToFront
        Me.C1CommandLink10.Text = resources.GetString("C1CommandLink10.Text")
        Me.C1CmdToFront.Category = resources.GetString("C1CmdToFront.Category")
        Me.C1CmdToFront.Name = "C1CmdToFront"
        Me.C1CmdToFront.Shortcut = CType(resources.GetObject("C1CmdToFront.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdToFront.Text = resources.GetString("C1CmdToFront.Text")
        Me.C1CmdToFront.ToolTipText = resources.GetString("C1CmdToFront.ToolTipText")
        Me.C1CommandLink52.Command = Me.C1CmdToBack
        Me.C1CommandLink52.Text = resources.GetString("C1CommandLink52.Text")
        Me.C1CmdToBack.Category = resources.GetString("C1CmdToBack.Category")
        Me.C1CmdToBack.Name = "C1CmdToBack"
        Me.C1CmdToBack.Shortcut = CType(resources.GetObject("C1CmdToBack.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdToBack.Text = resources.GetString("C1CmdToBack.Text")
        Me.C1CmdToBack.ToolTipText = resources.GetString("C1CmdToBack.ToolTipText")
        Me.C1CommandLink53.Command = Me.C1SubAlign
        Me.C1CommandLink53.Delimiter = True
        Me.C1CommandLink53.Text = resources.GetString("C1CommandLink53.Text")
        Me.C1SubAlign.Category = resources.GetString("C1SubAlign.Category")
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink54)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink55)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink56)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink57)
        Me.C1SubAlign.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubAlign.Name = "C1SubAlign"
        Me.C1SubAlign.Shortcut = CType(resources.GetObject("C1SubAlign.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubAlign.Text = resources.GetString("C1SubAlign.Text")
        Me.C1SubAlign.ToolTipText = resources.GetString("C1SubAlign.ToolTipText")
        Me.C1CommandLink54.Command = Me.C1CmdAlignTop
        Me.C1CommandLink54.Text = resources.GetString("C1CommandLink54.Text")
        Me.C1CmdAlignTop.Category = resources.GetString("C1CmdAlignTop.Category")
        Me.C1CmdAlignTop.Name = "C1CmdAlignTop"
        Me.C1CmdAlignTop.Shortcut = CType(resources.GetObject("C1CmdAlignTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignTop.Text = resources.GetString("C1CmdAlignTop.Text")
        Me.C1CmdAlignTop.ToolTipText = resources.GetString("C1CmdAlignTop.ToolTipText")
        Me.C1CommandLink55.Command = Me.C1CmdAlignBottom
        Me.C1CommandLink55.Text = resources.GetString("C1CommandLink55.Text")
        Me.C1CmdAlignBottom.Category = resources.GetString("C1CmdAlignBottom.Category")
        Me.C1CmdAlignBottom.Name = "C1CmdAlignBottom"
        Me.C1CmdAlignBottom.Shortcut = CType(resources.GetObject("C1CmdAlignBottom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignBottom.Text = resources.GetString("C1CmdAlignBottom.Text")
        Me.C1CmdAlignBottom.ToolTipText = resources.GetString("C1CmdAlignBottom.ToolTipText")
        Me.C1CommandLink56.Command = Me.C1CmdAlignLeft
        Me.C1CommandLink56.Text = resources.GetString("C1CommandLink56.Text")
        Me.C1CmdAlignLeft.Category = resources.GetString("C1CmdAlignLeft.Category")
        Me.C1CmdAlignLeft.Name = "C1CmdAlignLeft"
        Me.C1CmdAlignLeft.Shortcut = CType(resources.GetObject("C1CmdAlignLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignLeft.Text = resources.GetString("C1CmdAlignLeft.Text")
        Me.C1CmdAlignLeft.ToolTipText = resources.GetString("C1CmdAlignLeft.ToolTipText")
        Me.C1CommandLink57.Command = Me.C1CmdAlignRight
        Me.C1CommandLink57.Text = resources.GetString("C1CommandLink57.Text")
        Me.C1CmdAlignRight.Category = resources.GetString("C1CmdAlignRight.Category")
        Me.C1CmdAlignRight.Name = "C1CmdAlignRight"
        Me.C1CmdAlignRight.Shortcut = CType(resources.GetObject("C1CmdAlignRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignRight.Text = resources.GetString("C1CmdAlignRight.Text")
        Me.C1CmdAlignRight.ToolTipText = resources.GetString("C1CmdAlignRight.ToolTipText")
        Me.C1CommandLink58.Command = Me.C1SubEnlarge
        Me.C1CommandLink58.Text = resources.GetString("C1CommandLink58.Text")
        Me.C1SubEnlarge.Category = resources.GetString("C1SubEnlarge.Category")
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink59)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink60)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink61)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink62)
        Me.C1SubEnlarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubEnlarge.Name = "C1SubEnlarge"
        Me.C1SubEnlarge.Shortcut = CType(resources.GetObject("C1SubEnlarge.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubEnlarge.Text = resources.GetString("C1SubEnlarge.Text")
        Me.C1SubEnlarge.ToolTipText = resources.GetString("C1SubEnlarge.ToolTipText")
        Me.C1CommandLink59.Command = Me.C1CmdEnlargeTop
        Me.C1CommandLink59.Text = resources.GetString("C1CommandLink59.Text")
        Me.C1CmdEnlargeTop.Category = resources.GetString("C1CmdEnlargeTop.Category")
        Me.C1CmdEnlargeTop.Name = "C1CmdEnlargeTop"
        Me.C1CmdEnlargeTop.Shortcut = CType(resources.GetObject("C1CmdEnlargeTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeTop.Text = resources.GetString("C1CmdEnlargeTop.Text")
        Me.C1CmdEnlargeTop.ToolTipText = resources.GetString("C1CmdEnlargeTop.ToolTipText")
        Me.C1CommandLink60.Command = Me.C1CmdEnlargeBottom
        Me.C1CommandLink60.Text = resources.GetString("C1CommandLink60.Text")
        Me.C1CmdEnlargeBottom.Category = resources.GetString("C1CmdEnlargeBottom.Category")
        Me.C1CmdEnlargeBottom.Name = "C1CmdEnlargeBottom"
        Me.C1CmdEnlargeBottom.Shortcut = CType(resources.GetObject("C1CmdEnlargeBottom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeBottom.Text = resources.GetString("C1CmdEnlargeBottom.Text")
        Me.C1CmdEnlargeBottom.ToolTipText = resources.GetString("C1CmdEnlargeBottom.ToolTipText")
        Me.C1CommandLink61.Command = Me.C1CmdEnlargeLeft
        Me.C1CommandLink61.Text = resources.GetString("C1CommandLink61.Text")
        Me.C1CmdEnlargeLeft.Category = resources.GetString("C1CmdEnlargeLeft.Category")
        Me.C1CmdEnlargeLeft.Name = "C1CmdEnlargeLeft"
        Me.C1CmdEnlargeLeft.Shortcut = CType(resources.GetObject("C1CmdEnlargeLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeLeft.Text = resources.GetString("C1CmdEnlargeLeft.Text")
        Me.C1CmdEnlargeLeft.ToolTipText = resources.GetString("C1CmdEnlargeLeft.ToolTipText")
        Me.C1CommandLink62.Command = Me.C1CmdEnlargeRight
        Me.C1CommandLink62.Text = resources.GetString("C1CommandLink62.Text")
        Me.C1CmdEnlargeRight.Category = resources.GetString("C1CmdEnlargeRight.Category")
        Me.C1CmdEnlargeRight.Name = "C1CmdEnlargeRight"
        Me.C1CmdEnlargeRight.Shortcut = CType(resources.GetObject("C1CmdEnlargeRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeRight.Text = resources.GetString("C1CmdEnlargeRight.Text")
        Me.C1CmdEnlargeRight.ToolTipText = resources.GetString("C1CmdEnlargeRight.ToolTipText")
        Me.C1MnuWindow.Category = resources.GetString("C1MnuWindow.Category")
        Me.C1MnuWindow.CommandLinks.Add(Me.C1CommandLink63)
        Me.C1MnuWindow.CommandLinks.Add(Me.C1CommandLink68)
        Me.C1MnuWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuWindow.Name = "C1MnuWindow"
        Me.C1MnuWindow.Shortcut = CType(resources.GetObject("C1MnuWindow.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuWindow.Text = resources.GetString("C1MnuWindow.Text")
        Me.C1MnuWindow.ToolTipText = resources.GetString("C1MnuWindow.ToolTipText")
        Me.C1CommandLink63.Command = Me.C1SubArrange
        Me.C1CommandLink63.Text = resources.GetString("C1CommandLink63.Text")
        Me.C1SubArrange.Category = resources.GetString("C1SubArrange.Category")
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink64)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink65)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink66)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink67)
        Me.C1SubArrange.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubArrange.Name = "C1SubArrange"
        Me.C1SubArrange.Shortcut = CType(resources.GetObject("C1SubArrange.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubArrange.Text = resources.GetString("C1SubArrange.Text")
        Me.C1SubArrange.ToolTipText = resources.GetString("C1SubArrange.ToolTipText")
        Me.C1CommandLink64.Command = Me.C1CmdTileHorz
        Me.C1CommandLink64.Text = resources.GetString("C1CommandLink64.Text")
        Me.C1CmdTileHorz.Category = resources.GetString("C1CmdTileHorz.Category")
        Me.C1CmdTileHorz.Name = "C1CmdTileHorz"
        Me.C1CmdTileHorz.Shortcut = CType(resources.GetObject("C1CmdTileHorz.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdTileHorz.Text = resources.GetString("C1CmdTileHorz.Text")
        Me.C1CmdTileHorz.ToolTipText = resources.GetString("C1CmdTileHorz.ToolTipText")
        Me.C1CommandLink65.Command = Me.C1CmdTileVert
        Me.C1CommandLink65.Text = resources.GetString("C1CommandLink65.Text")
        Me.C1CmdTileVert.Category = resources.GetString("C1CmdTileVert.Category")
        Me.C1CmdTileVert.Name = "C1CmdTileVert"
        Me.C1CmdTileVert.Shortcut = CType(resources.GetObject("C1CmdTileVert.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdTileVert.Text = resources.GetString("C1CmdTileVert.Text")
        Me.C1CmdTileVert.ToolTipText = resources.GetString("C1CmdTileVert.ToolTipText")
        Me.C1CommandLink66.Command = Me.C1CmdCascade
        Me.C1CommandLink66.Text = resources.GetString("C1CommandLink66.Text")
        Me.C1CmdCascade.Category = resources.GetString("C1CmdCascade.Category")
        Me.C1CmdCascade.Name = "C1CmdCascade"
        Me.C1CmdCascade.Shortcut = CType(resources.GetObject("C1CmdCascade.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCascade.Text = resources.GetString("C1CmdCascade.Text")
        Me.C1CmdCascade.ToolTipText = resources.GetString("C1CmdCascade.ToolTipText")
        Me.C1CommandLink67.Command = Me.C1CmdIcons
        Me.C1CommandLink67.Text = resources.GetString("C1CommandLink67.Text")
        Me.C1CmdIcons.Category = resources.GetString("C1CmdIcons.Category")
        Me.C1CmdIcons.Name = "C1CmdIcons"
        Me.C1CmdIcons.Shortcut = CType(resources.GetObject("C1CmdIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdIcons.Text = resources.GetString("C1CmdIcons.Text")
        Me.C1CmdIcons.ToolTipText = resources.GetString("C1CmdIcons.ToolTipText")
        Me.C1CommandLink68.Command = Me.C1SubMdi
        Me.C1CommandLink68.Delimiter = True
        Me.C1CommandLink68.Text = resources.GetString("C1CommandLink68.Text")
        Me.C1SubMdi.Category = resources.GetString("C1SubMdi.Category")
        Me.C1SubMdi.Name = "C1SubMdi"
        Me.C1SubMdi.Shortcut = CType(resources.GetObject("C1SubMdi.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubMdi.ToolTipText = resources.GetString("C1SubMdi.ToolTipText")
        Me.C1CmdHelp.Category = resources.GetString("C1CmdHelp.Category")
        Me.C1CmdHelp.ImageIndex = 18
        Me.C1CmdHelp.Name = "C1CmdHelp"
        Me.C1CmdHelp.Shortcut = CType(resources.GetObject("C1CmdHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHelp.Text = resources.GetString("C1CmdHelp.Text")
        Me.C1CmdHelp.ToolTipText = resources.GetString("C1CmdHelp.ToolTipText")
        Me.C1CmdDidact.Category = resources.GetString("C1CmdDidact.Category")
        Me.C1CmdDidact.Name = "C1CmdDidact"
        Me.C1CmdDidact.Shortcut = CType(resources.GetObject("C1CmdDidact.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdDidact.Text = resources.GetString("C1CmdDidact.Text")
        Me.C1CmdDidact.ToolTipText = resources.GetString("C1CmdDidact.ToolTipText")
        Me.C1CmdFAQ.Category = resources.GetString("C1CmdFAQ.Category")
        Me.C1CmdFAQ.Name = "C1CmdFAQ"
        Me.C1CmdFAQ.Shortcut = CType(resources.GetObject("C1CmdFAQ.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFAQ.Text = resources.GetString("C1CmdFAQ.Text")
        Me.C1CmdFAQ.ToolTipText = resources.GetString("C1CmdFAQ.ToolTipText")
        Me.C1CmdHowTemplates.Category = resources.GetString("C1CmdHowTemplates.Category")
        Me.C1CmdHowTemplates.Name = "C1CmdHowTemplates"
        Me.C1CmdHowTemplates.Shortcut = CType(resources.GetObject("C1CmdHowTemplates.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowTemplates.Text = resources.GetString("C1CmdHowTemplates.Text")
        Me.C1CmdHowTemplates.ToolTipText = resources.GetString("C1CmdHowTemplates.ToolTipText")
        Me.C1CmdHowForm.Category = resources.GetString("C1CmdHowForm.Category")
        Me.C1CmdHowForm.Name = "C1CmdHowForm"
        Me.C1CmdHowForm.Shortcut = CType(resources.GetObject("C1CmdHowForm.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowForm.Text = resources.GetString("C1CmdHowForm.Text")
        Me.C1CmdHowForm.ToolTipText = resources.GetString("C1CmdHowForm.ToolTipText")
        Me.C1CmdHowHTML.Category = resources.GetString("C1CmdHowHTML.Category")
        Me.C1CmdHowHTML.Name = "C1CmdHowHTML"
        Me.C1CmdHowHTML.Shortcut = CType(resources.GetObject("C1CmdHowHTML.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowHTML.Text = resources.GetString("C1CmdHowHTML.Text")
        Me.C1CmdHowHTML.ToolTipText = resources.GetString("C1CmdHowHTML.ToolTipText")
        Me.C1CmdUpdate.Category = resources.GetString("C1CmdUpdate.Category")
        Me.C1CmdUpdate.Name = "C1CmdUpdate"
        Me.C1CmdUpdate.Shortcut = CType(resources.GetObject("C1CmdUpdate.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdUpdate.Text = resources.GetString("C1CmdUpdate.Text")
        Me.C1CmdUpdate.ToolTipText = resources.GetString("C1CmdUpdate.ToolTipText")
        Me.C1CmdHowUploadSite.Category = resources.GetString("C1CmdHowUploadSite.Category")
        Me.C1CmdHowUploadSite.Name = "C1CmdHowUploadSite"
        Me.C1CmdHowUploadSite.Shortcut = CType(resources.GetObject("C1CmdHowUploadSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowUploadSite.Text = resources.GetString("C1CmdHowUploadSite.Text")
        Me.C1CmdHowUploadSite.ToolTipText = resources.GetString("C1CmdHowUploadSite.ToolTipText")
        Me.C1CmdHowHostSite.Category = resources.GetString("C1CmdHowHostSite.Category")
        Me.C1CmdHowHostSite.Name = "C1CmdHowHostSite"
        Me.C1CmdHowHostSite.Shortcut = CType(resources.GetObject("C1CmdHowHostSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowHostSite.Text = resources.GetString("C1CmdHowHostSite.Text")
        Me.C1CmdHowHostSite.ToolTipText = resources.GetString("C1CmdHowHostSite.ToolTipText")
        Me.C1CmdHowStats.Category = resources.GetString("C1CmdHowStats.Category")
        Me.C1CmdHowStats.Name = "C1CmdHowStats"
        Me.C1CmdHowStats.Shortcut = CType(resources.GetObject("C1CmdHowStats.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowStats.Text = resources.GetString("C1CmdHowStats.Text")
        Me.C1CmdHowStats.ToolTipText = resources.GetString("C1CmdHowStats.ToolTipText")
        Me.C1CmdWC3Online.Category = resources.GetString("C1CmdWC3Online.Category")
        Me.C1CmdWC3Online.Name = "C1CmdWC3Online"
        Me.C1CmdWC3Online.Shortcut = CType(resources.GetObject("C1CmdWC3Online.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdWC3Online.Text = resources.GetString("C1CmdWC3Online.Text")
        Me.C1CmdWC3Online.ToolTipText = resources.GetString("C1CmdWC3Online.ToolTipText")
        Me.C1CmdAbout.Category = resources.GetString("C1CmdAbout.Category")
        Me.C1CmdAbout.Name = "C1CmdAbout"
        Me.C1CmdAbout.Shortcut = CType(resources.GetObject("C1CmdAbout.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAbout.Text = resources.GetString("C1CmdAbout.Text")
        Me.C1CmdAbout.ToolTipText = resources.GetString("C1CmdAbout.ToolTipText")
        Me.C1MnuHelp.Category = resources.GetString("C1MnuHelp.Category")
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink14)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink79)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink70)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink69)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink71)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink72)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink73)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink74)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink75)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink76)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink77)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink78)
        Me.C1MnuHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1MnuHelp.Name = "C1MnuHelp"
        Me.C1MnuHelp.Shortcut = CType(resources.GetObject("C1MnuHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuHelp.Text = resources.GetString("C1MnuHelp.Text")
        Me.C1MnuHelp.ToolTipText = resources.GetString("C1MnuHelp.ToolTipText")
        Me.C1CommandLink14.Command = Me.C1CmdHelp
        Me.C1CommandLink14.Text = resources.GetString("C1CommandLink14.Text")
        Me.C1CommandLink79.Command = Me.C1CmdDidact
        Me.C1CommandLink79.Delimiter = True
        Me.C1CommandLink79.Text = resources.GetString("C1CommandLink79.Text")
        Me.C1CommandLink70.Command = Me.C1CmdFAQ
        Me.C1CommandLink70.Text = resources.GetString("C1CommandLink70.Text")
        Me.C1CommandLink69.Command = Me.C1CmdHowTemplates
        Me.C1CommandLink69.Text = resources.GetString("C1CommandLink69.Text")
        Me.C1CommandLink71.Command = Me.C1CmdHowForm
        Me.C1CommandLink71.Text = resources.GetString("C1CommandLink71.Text")
        Me.C1CommandLink72.Command = Me.C1CmdHowHTML
        Me.C1CommandLink72.Text = resources.GetString("C1CommandLink72.Text")
        Me.C1CommandLink73.Command = Me.C1CmdUpdate
        Me.C1CommandLink73.Delimiter = True
        Me.C1CommandLink73.Text = resources.GetString("C1CommandLink73.Text")
        Me.C1CommandLink74.Command = Me.C1CmdHowUploadSite
        Me.C1CommandLink74.Text = resources.GetString("C1CommandLink74.Text")
        Me.C1CommandLink75.Command = Me.C1CmdHowHostSite
        Me.C1CommandLink75.Text = resources.GetString("C1CommandLink75.Text")
        Me.C1CommandLink76.Command = Me.C1CmdHowStats
        Me.C1CommandLink76.Text = resources.GetString("C1CommandLink76.Text")
        Me.C1CommandLink77.Command = Me.C1CmdWC3Online
        Me.C1CommandLink77.Delimiter = True
        Me.C1CommandLink77.Text = resources.GetString("C1CommandLink77.Text")
        Me.C1CommandLink78.Command = Me.C1CmdAbout
        Me.C1CommandLink78.Delimiter = True
        Me.C1CommandLink78.Text = resources.GetString("C1CommandLink78.Text")
        Me.C1CmdNoop.Category = resources.GetString("C1CmdNoop.Category")
        Me.C1CmdNoop.Enabled = False
        Me.C1CmdNoop.Name = "C1CmdNoop"
        Me.C1CmdNoop.Shortcut = CType(resources.GetObject("C1CmdNoop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNoop.Text = resources.GetString("C1CmdNoop.Text")
        Me.C1CmdNoop.ToolTipText = resources.GetString("C1CmdNoop.ToolTipText")
        Me.C1ContextMenuDoc.Category = resources.GetString("C1ContextMenuDoc.Category")
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink136)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink34)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink140)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink143)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink144)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink141)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink7)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink15)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink5)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink25)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink137)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink138)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink145)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink146)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink28)
        Me.C1ContextMenuDoc.CommandLinks.Add(Me.C1CommandLink151)
        Me.C1ContextMenuDoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1ContextMenuDoc.Name = "C1ContextMenuDoc"
        Me.C1ContextMenuDoc.Shortcut = CType(resources.GetObject("C1ContextMenuDoc.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1ContextMenuDoc.Text = resources.GetString("C1ContextMenuDoc.Text")
        Me.C1ContextMenuDoc.ToolTipText = resources.GetString("C1ContextMenuDoc.ToolTipText")
        Me.C1ContextMenuDoc.Visible = False
        Me.C1CommandLink136.Command = Me.C1CmdLink
        Me.C1CommandLink136.Text = resources.GetString("C1CommandLink136.Text")
        Me.C1CommandLink34.Command = Me.C1CmdFollowLink
        Me.C1CmdFollowLink.Category = resources.GetString("C1CmdFollowLink.Category")
        Me.C1CmdFollowLink.Name = "C1CmdFollowLink"
        Me.C1CmdFollowLink.Shortcut = CType(resources.GetObject("C1CmdFollowLink.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFollowLink.Text = resources.GetString("C1CmdFollowLink.Text")
        Me.C1CmdFollowLink.ToolTipText = resources.GetString("C1CmdFollowLink.ToolTipText")
        Me.C1CommandLink140.Command = Me.C1CmdCut
        Me.C1CommandLink140.Delimiter = True
        Me.C1CommandLink140.Text = resources.GetString("C1CommandLink140.Text")
        Me.C1CommandLink143.Command = Me.C1CmdCopy
        Me.C1CommandLink143.Text = resources.GetString("C1CommandLink143.Text")
        Me.C1CommandLink144.Command = Me.C1CmdPaste
        Me.C1CommandLink144.Text = resources.GetString("C1CommandLink144.Text")
        Me.C1CommandLink141.Command = Me.C1CmdDelete
        Me.C1CommandLink141.Text = resources.GetString("C1CommandLink141.Text")
        Me.C1CommandLink7.Command = Me.C1SubAddGroup
        Me.C1CommandLink7.Delimiter = True
        Me.C1CommandLink7.Text = resources.GetString("C1CommandLink7.Text")
        Me.C1SubAddGroup.Category = resources.GetString("C1SubAddGroup.Category")
        Me.C1SubAddGroup.CommandLinks.Add(Me.C1CommandLink3)
        Me.C1SubAddGroup.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.C1SubAddGroup.ImageIndex = 27
        Me.C1SubAddGroup.Name = "C1SubAddGroup"
        Me.C1SubAddGroup.Shortcut = CType(resources.GetObject("C1SubAddGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubAddGroup.Text = resources.GetString("C1SubAddGroup.Text")
        Me.C1SubAddGroup.ToolTipText = resources.GetString("C1SubAddGroup.ToolTipText")
        Me.C1CommandLink3.Command = Me.C1CmdNewGroup
        Me.C1CommandLink3.Text = resources.GetString("C1CommandLink3.Text")
        Me.C1CommandLink15.Command = Me.C1CmdRemoveGroup
        Me.C1CommandLink15.Text = resources.GetString("C1CommandLink15.Text")
        Me.C1CmdRemoveGroup.Category = resources.GetString("C1CmdRemoveGroup.Category")
        Me.C1CmdRemoveGroup.ImageIndex = 28
        Me.C1CmdRemoveGroup.Name = "C1CmdRemoveGroup"
        Me.C1CmdRemoveGroup.Shortcut = CType(resources.GetObject("C1CmdRemoveGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRemoveGroup.Text = resources.GetString("C1CmdRemoveGroup.Text")
        Me.C1CmdRemoveGroup.ToolTipText = resources.GetString("C1CmdRemoveGroup.ToolTipText")
        Me.C1CommandLink5.Command = Me.C1CmdRemoveFromGroup
        Me.C1CommandLink5.Text = resources.GetString("C1CommandLink5.Text")
        Me.C1CmdRemoveFromGroup.Category = resources.GetString("C1CmdRemoveFromGroup.Category")
        Me.C1CmdRemoveFromGroup.Name = "C1CmdRemoveFromGroup"
        Me.C1CmdRemoveFromGroup.Shortcut = CType(resources.GetObject("C1CmdRemoveFromGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRemoveFromGroup.Text = resources.GetString("C1CmdRemoveFromGroup.Text")
        Me.C1CmdRemoveFromGroup.ToolTipText = resources.GetString("C1CmdRemoveFromGroup.ToolTipText")
        Me.C1CommandLink25.Command = Me.C1CmdGroupSelectAll
        Me.C1CommandLink25.Text = resources.GetString("C1CommandLink25.Text")
        Me.C1CmdGroupSelectAll.Category = resources.GetString("C1CmdGroupSelectAll.Category")
        Me.C1CmdGroupSelectAll.Name = "C1CmdGroupSelectAll"
        Me.C1CmdGroupSelectAll.Shortcut = CType(resources.GetObject("C1CmdGroupSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdGroupSelectAll.Text = resources.GetString("C1CmdGroupSelectAll.Text")
        Me.C1CmdGroupSelectAll.ToolTipText = resources.GetString("C1CmdGroupSelectAll.ToolTipText")
        Me.C1CommandLink137.Command = Me.C1CmdToFront
        Me.C1CommandLink137.Delimiter = True
        Me.C1CommandLink137.Text = resources.GetString("C1CommandLink137.Text")
        Me.C1CommandLink138.Command = Me.C1CmdToBack
        Me.C1CommandLink138.Text = resources.GetString("C1CommandLink138.Text")
        Me.C1CommandLink145.Command = Me.C1SubAlign
        Me.C1CommandLink145.Delimiter = True
        Me.C1CommandLink145.Text = resources.GetString("C1CommandLink145.Text")
        Me.C1CommandLink146.Command = Me.C1SubEnlarge
        Me.C1CommandLink146.Text = resources.GetString("C1CommandLink146.Text")
        Me.C1CommandLink28.Command = Me.C1CmdRefreshObjects
        Me.C1CommandLink28.Delimiter = True
        Me.C1CmdRefreshObjects.Category = resources.GetString("C1CmdRefreshObjects.Category")
        Me.C1CmdRefreshObjects.ImageIndex = 10
        Me.C1CmdRefreshObjects.Name = "C1CmdRefreshObjects"
        Me.C1CmdRefreshObjects.Shortcut = CType(resources.GetObject("C1CmdRefreshObjects.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRefreshObjects.Text = resources.GetString("C1CmdRefreshObjects.Text")
        Me.C1CmdRefreshObjects.ToolTipText = resources.GetString("C1CmdRefreshObjects.ToolTipText")
        Me.C1CommandLink151.Command = Me.C1CmdProperties
        Me.C1CommandLink151.Delimiter = True
        Me.C1CommandLink151.Text = resources.GetString("C1CommandLink151.Text")
        Me.C1CmdNewGroup.Category = resources.GetString("C1CmdNewGroup.Category")
        Me.C1CmdNewGroup.Name = "C1CmdNewGroup"
        Me.C1CmdNewGroup.Shortcut = CType(resources.GetObject("C1CmdNewGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNewGroup.Text = resources.GetString("C1CmdNewGroup.Text")
        Me.C1CmdNewGroup.ToolTipText = resources.GetString("C1CmdNewGroup.ToolTipText")
        Me.C1CmdUpgrade.Category = resources.GetString("C1CmdUpgrade.Category")
        Me.C1CmdUpgrade.Name = "C1CmdUpgrade"
        Me.C1CmdUpgrade.Shortcut = CType(resources.GetObject("C1CmdUpgrade.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdUpgrade.Text = resources.GetString("C1CmdUpgrade.Text")
        Me.C1CmdUpgrade.ToolTipText = resources.GetString("C1CmdUpgrade.ToolTipText")
        Me.ImageIcons.ImageSize = CType(resources.GetObject("ImageIcons.ImageSize"), System.Drawing.Size)
        Me.ImageIcons.ImageStream = CType(resources.GetObject("ImageIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageIcons.TransparentColor = System.Drawing.Color.Magenta
        Me.Timer1.Interval = 250
        Me.ContextMenu1.RightToLeft = CType(resources.GetObject("ContextMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.tabControl1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormDocument"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabControl1.ResumeLayout(False)
        Me.tabEdit.ResumeLayout(False)
        Me.TabJavascript.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.tabIE.ResumeLayout(False)
        CType(Me.AxWebBrowser, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CmdHolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

End Class
