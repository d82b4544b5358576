Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        '
        'LabelDIP5
        '
        Me.LabelDIP5.ForeColor = System.Drawing.Color.White
        Me.LabelDIP5.Name = "LabelDIP5"
        '
        'LabelDIP2
        '
        Me.LabelDIP2.AccessibleDescription = Nothing
        Me.LabelDIP2.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP2, "LabelDIP2")
        Me.LabelDIP2.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP2.ForeColor = System.Drawing.Color.White
        Me.LabelDIP2.Name = "LabelDIP2"
        '
        'picSwitchAnalog6
        '
        Me.picSwitchAnalog6.AccessibleDescription = Nothing
        Me.picSwitchAnalog6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog6, "picSwitchAnalog6")
        Me.picSwitchAnalog6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog6.Font = Nothing
        Me.picSwitchAnalog6.ImageLocation = Nothing
        Me.picSwitchAnalog6.Name = "picSwitchAnalog6"
        Me.picSwitchAnalog6.TabStop = False
        '
        'LabelDIP6
        '
        Me.LabelDIP6.AccessibleDescription = Nothing
        Me.LabelDIP6.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP6, "LabelDIP6")
        Me.LabelDIP6.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP6.ForeColor = System.Drawing.Color.White
        Me.LabelDIP6.Name = "LabelDIP6"
        '
        'picSwitchAnalog7
        '
        Me.picSwitchAnalog7.AccessibleDescription = Nothing
        Me.picSwitchAnalog7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog7, "picSwitchAnalog7")
        Me.picSwitchAnalog7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog7.Font = Nothing
        Me.picSwitchAnalog7.ImageLocation = Nothing
        Me.picSwitchAnalog7.Name = "picSwitchAnalog7"
        Me.picSwitchAnalog7.TabStop = False
        '
        'LabelDIP1
        '
        Me.LabelDIP1.AccessibleDescription = Nothing
        Me.LabelDIP1.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP1, "LabelDIP1")
        Me.LabelDIP1.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP1.ForeColor = System.Drawing.Color.White
        Me.LabelDIP1.Name = "LabelDIP1"
        '
        'LabelDIP8
        '
        Me.LabelDIP8.AccessibleDescription = Nothing
        Me.LabelDIP8.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP8, "LabelDIP8")
        Me.LabelDIP8.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP8.ForeColor = System.Drawing.Color.White
        Me.LabelDIP8.Name = "LabelDIP8"
        '
        'LabelDIP7
        '
        Me.LabelDIP7.AccessibleDescription = Nothing
        Me.LabelDIP7.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP7, "LabelDIP7")
        Me.LabelDIP7.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP7.ForeColor = System.Drawing.Color.White
        Me.LabelDIP7.Name = "LabelDIP7"
        '
        'picSwitchAnalog8
        '
        Me.picSwitchAnalog8.AccessibleDescription = Nothing
        Me.picSwitchAnalog8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog8, "picSwitchAnalog8")
        Me.picSwitchAnalog8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog8.Font = Nothing
        Me.picSwitchAnalog8.ImageLocation = Nothing
        Me.picSwitchAnalog8.Name = "picSwitchAnalog8"
        Me.picSwitchAnalog8.TabStop = False
        '
        'DratefenGroupBox1
        '
        Me.DratefenGroupBox1.AccessibleDescription = Nothing
        Me.DratefenGroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox1, "DratefenGroupBox1")
        Me.DratefenGroupBox1.BackgroundImage = Nothing
        Me.DratefenGroupBox1.Controls.Add(Me.LabelBaud)
        Me.DratefenGroupBox1.Controls.Add(Me.LabelAddr)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr2)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr9)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr6)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr5)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr7)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr10)
        Me.DratefenGroupBox1.Controls.Add(Me.picSwitchAddr8)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr4)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr1)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr3)
        Me.DratefenGroupBox1.Controls.Add(Me.labelSwitchAddr2)
        Me.DratefenGroupBox1.Font = Nothing
        Me.DratefenGroupBox1.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox1.Name = "DratefenGroupBox1"
        Me.DratefenGroupBox1.TabStop = False
        '
        'LabelBaud
        '
        Me.LabelBaud.AccessibleDescription = Nothing
        Me.LabelBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelBaud, "LabelBaud")
        Me.LabelBaud.BackColor = System.Drawing.Color.Transparent
        Me.LabelBaud.ForeColor = System.Drawing.Color.White
        Me.LabelBaud.Name = "LabelBaud"
        '
        'LabelAddr
        '
        Me.LabelAddr.AccessibleDescription = Nothing
        Me.LabelAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelAddr, "LabelAddr")
        Me.LabelAddr.BackColor = System.Drawing.Color.Transparent
        Me.LabelAddr.ForeColor = System.Drawing.Color.White
        Me.LabelAddr.Name = "LabelAddr"
        '
        'picSwitchAddr3
        '
        Me.picSwitchAddr3.AccessibleDescription = Nothing
        Me.picSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr3, "picSwitchAddr3")
        Me.picSwitchAddr3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr3.Font = Nothing
        Me.picSwitchAddr3.ImageLocation = Nothing
        Me.picSwitchAddr3.Name = "picSwitchAddr3"
        Me.picSwitchAddr3.TabStop = False
        '
        'labelSwitchAddr8
        '
        Me.labelSwitchAddr8.AccessibleDescription = Nothing
        Me.labelSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr8, "labelSwitchAddr8")
        Me.labelSwitchAddr8.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr8.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr8.Name = "labelSwitchAddr8"
        '
        'picSwitchAddr2
        '
        Me.picSwitchAddr2.AccessibleDescription = Nothing
        Me.picSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr2, "picSwitchAddr2")
        Me.picSwitchAddr2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr2.Font = Nothing
        Me.picSwitchAddr2.ImageLocation = Nothing
        Me.picSwitchAddr2.Name = "picSwitchAddr2"
        Me.picSwitchAddr2.TabStop = False
        '
        'picSwitchAddr9
        '
        Me.picSwitchAddr9.AccessibleDescription = Nothing
        Me.picSwitchAddr9.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr9, "picSwitchAddr9")
        Me.picSwitchAddr9.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr9.Font = Nothing
        Me.picSwitchAddr9.ImageLocation = Nothing
        Me.picSwitchAddr9.Name = "picSwitchAddr9"
        Me.picSwitchAddr9.TabStop = False
        '
        'picSwitchAddr1
        '
        Me.picSwitchAddr1.AccessibleDescription = Nothing
        Me.picSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr1, "picSwitchAddr1")
        Me.picSwitchAddr1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr1.Font = Nothing
        Me.picSwitchAddr1.ImageLocation = Nothing
        Me.picSwitchAddr1.Name = "picSwitchAddr1"
        Me.picSwitchAddr1.TabStop = False
        '
        'labelSwitchAddr7
        '
        Me.labelSwitchAddr7.AccessibleDescription = Nothing
        Me.labelSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr7, "labelSwitchAddr7")
        Me.labelSwitchAddr7.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr7.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr7.Name = "labelSwitchAddr7"
        '
        'picSwitchAddr10
        '
        Me.picSwitchAddr10.AccessibleDescription = Nothing
        Me.picSwitchAddr10.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr10, "picSwitchAddr10")
        Me.picSwitchAddr10.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr10.Font = Nothing
        Me.picSwitchAddr10.ImageLocation = Nothing
        Me.picSwitchAddr10.Name = "picSwitchAddr10"
        Me.picSwitchAddr10.TabStop = False
        '
        'picSwitchAddr4
        '
        Me.picSwitchAddr4.AccessibleDescription = Nothing
        Me.picSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr4, "picSwitchAddr4")
        Me.picSwitchAddr4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr4.Font = Nothing
        Me.picSwitchAddr4.ImageLocation = Nothing
        Me.picSwitchAddr4.Name = "picSwitchAddr4"
        Me.picSwitchAddr4.TabStop = False
        '
        'labelSwitchAddr6
        '
        Me.labelSwitchAddr6.AccessibleDescription = Nothing
        Me.labelSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr6, "labelSwitchAddr6")
        Me.labelSwitchAddr6.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr6.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr6.Name = "labelSwitchAddr6"
        '
        'picSwitchAddr5
        '
        Me.picSwitchAddr5.AccessibleDescription = Nothing
        Me.picSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr5, "picSwitchAddr5")
        Me.picSwitchAddr5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr5.Font = Nothing
        Me.picSwitchAddr5.ImageLocation = Nothing
        Me.picSwitchAddr5.Name = "picSwitchAddr5"
        Me.picSwitchAddr5.TabStop = False
        '
        'labelSwitchAddr9
        '
        Me.labelSwitchAddr9.AccessibleDescription = Nothing
        Me.labelSwitchAddr9.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr9, "labelSwitchAddr9")
        Me.labelSwitchAddr9.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr9.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr9.Name = "labelSwitchAddr9"
        '
        'picSwitchAddr6
        '
        Me.picSwitchAddr6.AccessibleDescription = Nothing
        Me.picSwitchAddr6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr6, "picSwitchAddr6")
        Me.picSwitchAddr6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr6.Font = Nothing
        Me.picSwitchAddr6.ImageLocation = Nothing
        Me.picSwitchAddr6.Name = "picSwitchAddr6"
        Me.picSwitchAddr6.TabStop = False
        '
        'labelSwitchAddr5
        '
        Me.labelSwitchAddr5.AccessibleDescription = Nothing
        Me.labelSwitchAddr5.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr5, "labelSwitchAddr5")
        Me.labelSwitchAddr5.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr5.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr5.Name = "labelSwitchAddr5"
        '
        'picSwitchAddr7
        '
        Me.picSwitchAddr7.AccessibleDescription = Nothing
        Me.picSwitchAddr7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr7, "picSwitchAddr7")
        Me.picSwitchAddr7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr7.Font = Nothing
        Me.picSwitchAddr7.ImageLocation = Nothing
        Me.picSwitchAddr7.Name = "picSwitchAddr7"
        Me.picSwitchAddr7.TabStop = False
        '
        'labelSwitchAddr10
        '
        Me.labelSwitchAddr10.AccessibleDescription = Nothing
        Me.labelSwitchAddr10.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr10, "labelSwitchAddr10")
        Me.labelSwitchAddr10.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr10.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr10.Name = "labelSwitchAddr10"
        '
        'picSwitchAddr8
        '
        Me.picSwitchAddr8.AccessibleDescription = Nothing
        Me.picSwitchAddr8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAddr8, "picSwitchAddr8")
        Me.picSwitchAddr8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAddr8.Font = Nothing
        Me.picSwitchAddr8.ImageLocation = Nothing
        Me.picSwitchAddr8.Name = "picSwitchAddr8"
        Me.picSwitchAddr8.TabStop = False
        '
        'labelSwitchAddr4
        '
        Me.labelSwitchAddr4.AccessibleDescription = Nothing
        Me.labelSwitchAddr4.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr4, "labelSwitchAddr4")
        Me.labelSwitchAddr4.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr4.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr4.Name = "labelSwitchAddr4"
        '
        'labelSwitchAddr1
        '
        Me.labelSwitchAddr1.AccessibleDescription = Nothing
        Me.labelSwitchAddr1.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr1, "labelSwitchAddr1")
        Me.labelSwitchAddr1.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr1.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr1.Name = "labelSwitchAddr1"
        '
        'labelSwitchAddr3
        '
        Me.labelSwitchAddr3.AccessibleDescription = Nothing
        Me.labelSwitchAddr3.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr3, "labelSwitchAddr3")
        Me.labelSwitchAddr3.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr3.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr3.Name = "labelSwitchAddr3"
        '
        'labelSwitchAddr2
        '
        Me.labelSwitchAddr2.AccessibleDescription = Nothing
        Me.labelSwitchAddr2.AccessibleName = Nothing
        resources.ApplyResources(Me.labelSwitchAddr2, "labelSwitchAddr2")
        Me.labelSwitchAddr2.BackColor = System.Drawing.Color.Transparent
        Me.labelSwitchAddr2.ForeColor = System.Drawing.Color.White
        Me.labelSwitchAddr2.Name = "labelSwitchAddr2"
        '
        'Btn_InviaCfg
        '
        Me.Btn_InviaCfg.AccessibleDescription = Nothing
        Me.Btn_InviaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.Btn_InviaCfg, "Btn_InviaCfg")
        Me.Btn_InviaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Btn_InviaCfg.BackgroundImage = Nothing
        Me.Btn_InviaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn_InviaCfg.Font = Nothing
        Me.Btn_InviaCfg.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.Btn_InviaCfg.Name = "Btn_InviaCfg"
        Me.Btn_InviaCfg.UseVisualStyleBackColor = False
        '
        'Label46
        '
        Me.Label46.AccessibleDescription = Nothing
        Me.Label46.AccessibleName = Nothing
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Name = "Label46"
        '
        'Label162
        '
        Me.Label162.AccessibleDescription = Nothing
        Me.Label162.AccessibleName = Nothing
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Name = "Label162"
        '
        'Label94
        '
        Me.Label94.AccessibleDescription = Nothing
        Me.Label94.AccessibleName = Nothing
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Name = "Label94"
        '
        'ButtonTornaMenuCfg
        '
        Me.ButtonTornaMenuCfg.AccessibleDescription = Nothing
        Me.ButtonTornaMenuCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.ButtonTornaMenuCfg, "ButtonTornaMenuCfg")
        Me.ButtonTornaMenuCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ButtonTornaMenuCfg.BackgroundImage = My.Resources.Resources.torna_menu
        Me.ButtonTornaMenuCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonTornaMenuCfg.Font = Nothing
        Me.ButtonTornaMenuCfg.Name = "ButtonTornaMenuCfg"
        Me.ButtonTornaMenuCfg.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AccessibleDescription = Nothing
        Me.Label44.AccessibleName = Nothing
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Name = "Label44"
        '
        'Label42
        '
        Me.Label42.AccessibleDescription = Nothing
        Me.Label42.AccessibleName = Nothing
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Name = "Label42"
        '
        'btnSaveCfgFile
        '
        Me.btnSaveCfgFile.AccessibleDescription = Nothing
        Me.btnSaveCfgFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSaveCfgFile, "btnSaveCfgFile")
        Me.btnSaveCfgFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSaveCfgFile.BackgroundImage = Nothing
        Me.btnSaveCfgFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSaveCfgFile.Font = Nothing
        Me.btnSaveCfgFile.Image = My.Resources.Resources.salva_su_file_trasp
        Me.btnSaveCfgFile.Name = "btnSaveCfgFile"
        Me.btnSaveCfgFile.UseVisualStyleBackColor = False
        '
        'TabPage27
        '
        Me.TabPage27.AccessibleDescription = Nothing
        Me.TabPage27.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage27, "TabPage27")
        Me.TabPage27.BackColor = System.Drawing.Color.Blue
        Me.TabPage27.BackgroundImage = Nothing
        Me.TabPage27.Controls.Add(Me.Label125)
        Me.TabPage27.Controls.Add(Me.Label36)
        Me.TabPage27.Controls.Add(Me.Label10)
        Me.TabPage27.Controls.Add(Me.Label6)
        Me.TabPage27.Controls.Add(Me.btnTestCfg)
        Me.TabPage27.Controls.Add(Me.btnModCfg)
        Me.TabPage27.Controls.Add(Me.btnNuovaCfg)
        Me.TabPage27.Font = Nothing
        Me.TabPage27.ForeColor = System.Drawing.Color.Black
        Me.TabPage27.Name = "TabPage27"
        '
        'Label125
        '
        Me.Label125.AccessibleDescription = Nothing
        Me.Label125.AccessibleName = Nothing
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.White
        Me.Label125.Name = "Label125"
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Name = "Label36"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Name = "Label10"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Name = "Label6"
        '
        'btnTestCfg
        '
        Me.btnTestCfg.AccessibleDescription = Nothing
        Me.btnTestCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnTestCfg, "btnTestCfg")
        Me.btnTestCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnTestCfg.BackgroundImage = Nothing
        Me.btnTestCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTestCfg.Font = Nothing
        Me.btnTestCfg.Image = My.Resources.Resources.prova_conf_trasp
        Me.btnTestCfg.Name = "btnTestCfg"
        Me.btnTestCfg.UseVisualStyleBackColor = False
        '
        'btnModCfg
        '
        Me.btnModCfg.AccessibleDescription = Nothing
        Me.btnModCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnModCfg, "btnModCfg")
        Me.btnModCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnModCfg.BackgroundImage = Nothing
        Me.btnModCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnModCfg.Font = Nothing
        Me.btnModCfg.Image = My.Resources.Resources.apri_conf_trasp_z
        Me.btnModCfg.Name = "btnModCfg"
        Me.btnModCfg.UseVisualStyleBackColor = False
        '
        'btnNuovaCfg
        '
        Me.btnNuovaCfg.AccessibleDescription = Nothing
        Me.btnNuovaCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnNuovaCfg, "btnNuovaCfg")
        Me.btnNuovaCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnNuovaCfg.BackgroundImage = Nothing
        Me.btnNuovaCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNuovaCfg.Font = Nothing
        Me.btnNuovaCfg.Image = My.Resources.Resources.new_conf_trasp
        Me.btnNuovaCfg.Name = "btnNuovaCfg"
        Me.btnNuovaCfg.UseVisualStyleBackColor = False
        '
        'TabPage28
        '
        Me.TabPage28.AccessibleDescription = Nothing
        Me.TabPage28.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage28, "TabPage28")
        Me.TabPage28.BackColor = System.Drawing.Color.Blue
        Me.TabPage28.BackgroundImage = Nothing
        Me.TabPage28.Controls.Add(Me.Label100)
        Me.TabPage28.Controls.Add(Me.Label35)
        Me.TabPage28.Controls.Add(Me.Label34)
        Me.TabPage28.Controls.Add(Me.pBar2)
        Me.TabPage28.Controls.Add(Me.btnLoadStrum)
        Me.TabPage28.Controls.Add(Me.btnLoadFile)
        Me.TabPage28.Font = Nothing
        Me.TabPage28.ForeColor = System.Drawing.Color.Black
        Me.TabPage28.Name = "TabPage28"
        '
        'Label100
        '
        Me.Label100.AccessibleDescription = Nothing
        Me.Label100.AccessibleName = Nothing
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.White
        Me.Label100.Name = "Label100"
        '
        'Label35
        '
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Name = "Label35"
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Name = "Label34"
        '
        'pBar2
        '
        Me.pBar2.AccessibleDescription = Nothing
        Me.pBar2.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar2, "pBar2")
        Me.pBar2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar2.BackgroundImage = Nothing
        Me.pBar2.Font = Nothing
        Me.pBar2.Name = "pBar2"
        Me.pBar2.Value = 35
        '
        'btnLoadStrum
        '
        Me.btnLoadStrum.AccessibleDescription = Nothing
        Me.btnLoadStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadStrum, "btnLoadStrum")
        Me.btnLoadStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadStrum.BackgroundImage = Nothing
        Me.btnLoadStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadStrum.Font = Nothing
        Me.btnLoadStrum.Image = My.Resources.Resources.apri_da_z_trasp
        Me.btnLoadStrum.Name = "btnLoadStrum"
        Me.btnLoadStrum.UseVisualStyleBackColor = False
        '
        'btnLoadFile
        '
        Me.btnLoadFile.AccessibleDescription = Nothing
        Me.btnLoadFile.AccessibleName = Nothing
        resources.ApplyResources(Me.btnLoadFile, "btnLoadFile")
        Me.btnLoadFile.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnLoadFile.BackgroundImage = Nothing
        Me.btnLoadFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadFile.Font = Nothing
        Me.btnLoadFile.Image = My.Resources.Resources.apri_da_file_trasp
        Me.btnLoadFile.Name = "btnLoadFile"
        Me.btnLoadFile.UseVisualStyleBackColor = False
        '
        'TabPage29
        '
        Me.TabPage29.AccessibleDescription = Nothing
        Me.TabPage29.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage29, "TabPage29")
        Me.TabPage29.BackColor = System.Drawing.Color.Blue
        Me.TabPage29.BackgroundImage = Nothing
        Me.TabPage29.Controls.Add(Me.Label168)
        Me.TabPage29.Controls.Add(Me.btnSendMultipleStrum)
        Me.TabPage29.Controls.Add(Me.Label101)
        Me.TabPage29.Controls.Add(Me.Label37)
        Me.TabPage29.Controls.Add(Me.Label5)
        Me.TabPage29.Controls.Add(Me.pBar3)
        Me.TabPage29.Controls.Add(Me.btnSendStrum)
        Me.TabPage29.Controls.Add(Me.btnChangeCfg)
        Me.TabPage29.Font = Nothing
        Me.TabPage29.ForeColor = System.Drawing.Color.Black
        Me.TabPage29.Name = "TabPage29"
        '
        'Label168
        '
        Me.Label168.AccessibleDescription = Nothing
        Me.Label168.AccessibleName = Nothing
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.ForeColor = System.Drawing.Color.White
        Me.Label168.Name = "Label168"
        '
        'btnSendMultipleStrum
        '
        Me.btnSendMultipleStrum.AccessibleDescription = Nothing
        Me.btnSendMultipleStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendMultipleStrum, "btnSendMultipleStrum")
        Me.btnSendMultipleStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendMultipleStrum.BackgroundImage = Nothing
        Me.btnSendMultipleStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendMultipleStrum.Font = Nothing
        Me.btnSendMultipleStrum.Image = My.Resources.Resources.invia_a_z_multipli_trasp
        Me.btnSendMultipleStrum.Name = "btnSendMultipleStrum"
        Me.btnSendMultipleStrum.UseVisualStyleBackColor = False
        '
        'Label101
        '
        Me.Label101.AccessibleDescription = Nothing
        Me.Label101.AccessibleName = Nothing
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.White
        Me.Label101.Name = "Label101"
        '
        'Label37
        '
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Name = "Label37"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'pBar3
        '
        Me.pBar3.AccessibleDescription = Nothing
        Me.pBar3.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar3, "pBar3")
        Me.pBar3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar3.BackgroundImage = Nothing
        Me.pBar3.Font = Nothing
        Me.pBar3.Name = "pBar3"
        Me.pBar3.Value = 35
        '
        'btnSendStrum
        '
        Me.btnSendStrum.AccessibleDescription = Nothing
        Me.btnSendStrum.AccessibleName = Nothing
        resources.ApplyResources(Me.btnSendStrum, "btnSendStrum")
        Me.btnSendStrum.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnSendStrum.BackgroundImage = Nothing
        Me.btnSendStrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSendStrum.Font = Nothing
        Me.btnSendStrum.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btnSendStrum.Name = "btnSendStrum"
        Me.btnSendStrum.UseVisualStyleBackColor = False
        '
        'btnChangeCfg
        '
        Me.btnChangeCfg.AccessibleDescription = Nothing
        Me.btnChangeCfg.AccessibleName = Nothing
        resources.ApplyResources(Me.btnChangeCfg, "btnChangeCfg")
        Me.btnChangeCfg.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnChangeCfg.BackgroundImage = Nothing
        Me.btnChangeCfg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChangeCfg.Font = Nothing
        Me.btnChangeCfg.Image = My.Resources.Resources.modifica_trasp
        Me.btnChangeCfg.Name = "btnChangeCfg"
        Me.btnChangeCfg.UseVisualStyleBackColor = False
        '
        'TabPage33
        '
        Me.TabPage33.AccessibleDescription = Nothing
        Me.TabPage33.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage33, "TabPage33")
        Me.TabPage33.BackColor = System.Drawing.Color.Blue
        Me.TabPage33.BackgroundImage = Nothing
        Me.TabPage33.Controls.Add(Me.Label98)
        Me.TabPage33.Controls.Add(Me.picLedErroreUnderflow4)
        Me.TabPage33.Controls.Add(Me.Label108)
        Me.TabPage33.Controls.Add(Me.picLedErroreUnderflow3)
        Me.TabPage33.Controls.Add(Me.Label114)
        Me.TabPage33.Controls.Add(Me.picLedErroreUnderflow2)
        Me.TabPage33.Controls.Add(Me.Label117)
        Me.TabPage33.Controls.Add(Me.picLedErroreUnderflow1)
        Me.TabPage33.Controls.Add(Me.Label97)
        Me.TabPage33.Controls.Add(Me.picLedErroreOverflow4)
        Me.TabPage33.Controls.Add(Me.Label96)
        Me.TabPage33.Controls.Add(Me.picLedErroreOverflow3)
        Me.TabPage33.Controls.Add(Me.Label95)
        Me.TabPage33.Controls.Add(Me.picLedErroreOverflow2)
        Me.TabPage33.Controls.Add(Me.Label93)
        Me.TabPage33.Controls.Add(Me.picLedErroreOverflow1)
        Me.TabPage33.Controls.Add(Me.Label92)
        Me.TabPage33.Controls.Add(Me.picLedErroreConfig)
        Me.TabPage33.Controls.Add(Me.gbTestConf4)
        Me.TabPage33.Controls.Add(Me.gbTestConf3)
        Me.TabPage33.Controls.Add(Me.gbTestConf2)
        Me.TabPage33.Controls.Add(Me.gbTestConf1)
        Me.TabPage33.Controls.Add(Me.Label113)
        Me.TabPage33.Controls.Add(Me.pBarReading)
        Me.TabPage33.Controls.Add(Me.Label81)
        Me.TabPage33.Controls.Add(Me.picLedErroreADC)
        Me.TabPage33.Font = Nothing
        Me.TabPage33.ForeColor = System.Drawing.Color.Black
        Me.TabPage33.Name = "TabPage33"
        '
        'Label98
        '
        Me.Label98.AccessibleDescription = Nothing
        Me.Label98.AccessibleName = Nothing
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.White
        Me.Label98.Name = "Label98"
        '
        'picLedErroreUnderflow4
        '
        Me.picLedErroreUnderflow4.AccessibleDescription = Nothing
        Me.picLedErroreUnderflow4.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreUnderflow4, "picLedErroreUnderflow4")
        Me.picLedErroreUnderflow4.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreUnderflow4.Font = Nothing
        Me.picLedErroreUnderflow4.ImageLocation = Nothing
        Me.picLedErroreUnderflow4.Name = "picLedErroreUnderflow4"
        Me.picLedErroreUnderflow4.TabStop = False
        '
        'Label108
        '
        Me.Label108.AccessibleDescription = Nothing
        Me.Label108.AccessibleName = Nothing
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Name = "Label108"
        '
        'picLedErroreUnderflow3
        '
        Me.picLedErroreUnderflow3.AccessibleDescription = Nothing
        Me.picLedErroreUnderflow3.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreUnderflow3, "picLedErroreUnderflow3")
        Me.picLedErroreUnderflow3.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreUnderflow3.Font = Nothing
        Me.picLedErroreUnderflow3.ImageLocation = Nothing
        Me.picLedErroreUnderflow3.Name = "picLedErroreUnderflow3"
        Me.picLedErroreUnderflow3.TabStop = False
        '
        'Label114
        '
        Me.Label114.AccessibleDescription = Nothing
        Me.Label114.AccessibleName = Nothing
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.White
        Me.Label114.Name = "Label114"
        '
        'picLedErroreUnderflow2
        '
        Me.picLedErroreUnderflow2.AccessibleDescription = Nothing
        Me.picLedErroreUnderflow2.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreUnderflow2, "picLedErroreUnderflow2")
        Me.picLedErroreUnderflow2.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreUnderflow2.Font = Nothing
        Me.picLedErroreUnderflow2.ImageLocation = Nothing
        Me.picLedErroreUnderflow2.Name = "picLedErroreUnderflow2"
        Me.picLedErroreUnderflow2.TabStop = False
        '
        'Label117
        '
        Me.Label117.AccessibleDescription = Nothing
        Me.Label117.AccessibleName = Nothing
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.ForeColor = System.Drawing.Color.White
        Me.Label117.Name = "Label117"
        '
        'picLedErroreUnderflow1
        '
        Me.picLedErroreUnderflow1.AccessibleDescription = Nothing
        Me.picLedErroreUnderflow1.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreUnderflow1, "picLedErroreUnderflow1")
        Me.picLedErroreUnderflow1.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreUnderflow1.Font = Nothing
        Me.picLedErroreUnderflow1.ImageLocation = Nothing
        Me.picLedErroreUnderflow1.Name = "picLedErroreUnderflow1"
        Me.picLedErroreUnderflow1.TabStop = False
        '
        'Label97
        '
        Me.Label97.AccessibleDescription = Nothing
        Me.Label97.AccessibleName = Nothing
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.White
        Me.Label97.Name = "Label97"
        '
        'picLedErroreOverflow4
        '
        Me.picLedErroreOverflow4.AccessibleDescription = Nothing
        Me.picLedErroreOverflow4.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreOverflow4, "picLedErroreOverflow4")
        Me.picLedErroreOverflow4.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreOverflow4.Font = Nothing
        Me.picLedErroreOverflow4.ImageLocation = Nothing
        Me.picLedErroreOverflow4.Name = "picLedErroreOverflow4"
        Me.picLedErroreOverflow4.TabStop = False
        '
        'Label96
        '
        Me.Label96.AccessibleDescription = Nothing
        Me.Label96.AccessibleName = Nothing
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.White
        Me.Label96.Name = "Label96"
        '
        'picLedErroreOverflow3
        '
        Me.picLedErroreOverflow3.AccessibleDescription = Nothing
        Me.picLedErroreOverflow3.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreOverflow3, "picLedErroreOverflow3")
        Me.picLedErroreOverflow3.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreOverflow3.Font = Nothing
        Me.picLedErroreOverflow3.ImageLocation = Nothing
        Me.picLedErroreOverflow3.Name = "picLedErroreOverflow3"
        Me.picLedErroreOverflow3.TabStop = False
        '
        'Label95
        '
        Me.Label95.AccessibleDescription = Nothing
        Me.Label95.AccessibleName = Nothing
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.White
        Me.Label95.Name = "Label95"
        '
        'picLedErroreOverflow2
        '
        Me.picLedErroreOverflow2.AccessibleDescription = Nothing
        Me.picLedErroreOverflow2.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreOverflow2, "picLedErroreOverflow2")
        Me.picLedErroreOverflow2.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreOverflow2.Font = Nothing
        Me.picLedErroreOverflow2.ImageLocation = Nothing
        Me.picLedErroreOverflow2.Name = "picLedErroreOverflow2"
        Me.picLedErroreOverflow2.TabStop = False
        '
        'Label93
        '
        Me.Label93.AccessibleDescription = Nothing
        Me.Label93.AccessibleName = Nothing
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Name = "Label93"
        '
        'picLedErroreOverflow1
        '
        Me.picLedErroreOverflow1.AccessibleDescription = Nothing
        Me.picLedErroreOverflow1.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreOverflow1, "picLedErroreOverflow1")
        Me.picLedErroreOverflow1.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreOverflow1.Font = Nothing
        Me.picLedErroreOverflow1.ImageLocation = Nothing
        Me.picLedErroreOverflow1.Name = "picLedErroreOverflow1"
        Me.picLedErroreOverflow1.TabStop = False
        '
        'Label92
        '
        Me.Label92.AccessibleDescription = Nothing
        Me.Label92.AccessibleName = Nothing
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Name = "Label92"
        '
        'picLedErroreConfig
        '
        Me.picLedErroreConfig.AccessibleDescription = Nothing
        Me.picLedErroreConfig.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreConfig, "picLedErroreConfig")
        Me.picLedErroreConfig.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreConfig.Font = Nothing
        Me.picLedErroreConfig.ImageLocation = Nothing
        Me.picLedErroreConfig.Name = "picLedErroreConfig"
        Me.picLedErroreConfig.TabStop = False
        '
        'gbTestConf4
        '
        Me.gbTestConf4.AccessibleDescription = Nothing
        Me.gbTestConf4.AccessibleName = Nothing
        resources.ApplyResources(Me.gbTestConf4, "gbTestConf4")
        Me.gbTestConf4.BackgroundImage = Nothing
        Me.gbTestConf4.Controls.Add(Me.tbMisuraADC4)
        Me.gbTestConf4.Controls.Add(Me.Label16)
        Me.gbTestConf4.Controls.Add(Me.tbMisuraScalata4)
        Me.gbTestConf4.Controls.Add(Me.Label47)
        Me.gbTestConf4.Controls.Add(Me.tbTipoIng4)
        Me.gbTestConf4.Controls.Add(Me.Label61)
        Me.gbTestConf4.Font = Nothing
        Me.gbTestConf4.ForeColor = System.Drawing.Color.White
        Me.gbTestConf4.Name = "gbTestConf4"
        Me.gbTestConf4.TabStop = False
        '
        'tbMisuraADC4
        '
        Me.tbMisuraADC4.AccessibleDescription = Nothing
        Me.tbMisuraADC4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraADC4, "tbMisuraADC4")
        Me.tbMisuraADC4.BackgroundImage = Nothing
        Me.tbMisuraADC4.Name = "tbMisuraADC4"
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Name = "Label16"
        '
        'tbMisuraScalata4
        '
        Me.tbMisuraScalata4.AccessibleDescription = Nothing
        Me.tbMisuraScalata4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraScalata4, "tbMisuraScalata4")
        Me.tbMisuraScalata4.BackgroundImage = Nothing
        Me.tbMisuraScalata4.Name = "tbMisuraScalata4"
        '
        'Label47
        '
        Me.Label47.AccessibleDescription = Nothing
        Me.Label47.AccessibleName = Nothing
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Name = "Label47"
        '
        'tbTipoIng4
        '
        Me.tbTipoIng4.AccessibleDescription = Nothing
        Me.tbTipoIng4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTipoIng4, "tbTipoIng4")
        Me.tbTipoIng4.BackgroundImage = Nothing
        Me.tbTipoIng4.Name = "tbTipoIng4"
        '
        'Label61
        '
        Me.Label61.AccessibleDescription = Nothing
        Me.Label61.AccessibleName = Nothing
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Name = "Label61"
        '
        'gbTestConf3
        '
        Me.gbTestConf3.AccessibleDescription = Nothing
        Me.gbTestConf3.AccessibleName = Nothing
        resources.ApplyResources(Me.gbTestConf3, "gbTestConf3")
        Me.gbTestConf3.BackgroundImage = Nothing
        Me.gbTestConf3.Controls.Add(Me.tbMisuraADC3)
        Me.gbTestConf3.Controls.Add(Me.Label62)
        Me.gbTestConf3.Controls.Add(Me.tbMisuraScalata3)
        Me.gbTestConf3.Controls.Add(Me.Label75)
        Me.gbTestConf3.Controls.Add(Me.tbTipoIng3)
        Me.gbTestConf3.Controls.Add(Me.Label80)
        Me.gbTestConf3.Font = Nothing
        Me.gbTestConf3.ForeColor = System.Drawing.Color.White
        Me.gbTestConf3.Name = "gbTestConf3"
        Me.gbTestConf3.TabStop = False
        '
        'tbMisuraADC3
        '
        Me.tbMisuraADC3.AccessibleDescription = Nothing
        Me.tbMisuraADC3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraADC3, "tbMisuraADC3")
        Me.tbMisuraADC3.BackgroundImage = Nothing
        Me.tbMisuraADC3.Name = "tbMisuraADC3"
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = Nothing
        Me.Label62.AccessibleName = Nothing
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Name = "Label62"
        '
        'tbMisuraScalata3
        '
        Me.tbMisuraScalata3.AccessibleDescription = Nothing
        Me.tbMisuraScalata3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraScalata3, "tbMisuraScalata3")
        Me.tbMisuraScalata3.BackgroundImage = Nothing
        Me.tbMisuraScalata3.Name = "tbMisuraScalata3"
        '
        'Label75
        '
        Me.Label75.AccessibleDescription = Nothing
        Me.Label75.AccessibleName = Nothing
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Name = "Label75"
        '
        'tbTipoIng3
        '
        Me.tbTipoIng3.AccessibleDescription = Nothing
        Me.tbTipoIng3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTipoIng3, "tbTipoIng3")
        Me.tbTipoIng3.BackgroundImage = Nothing
        Me.tbTipoIng3.Name = "tbTipoIng3"
        '
        'Label80
        '
        Me.Label80.AccessibleDescription = Nothing
        Me.Label80.AccessibleName = Nothing
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Name = "Label80"
        '
        'gbTestConf2
        '
        Me.gbTestConf2.AccessibleDescription = Nothing
        Me.gbTestConf2.AccessibleName = Nothing
        resources.ApplyResources(Me.gbTestConf2, "gbTestConf2")
        Me.gbTestConf2.BackgroundImage = Nothing
        Me.gbTestConf2.Controls.Add(Me.tbMisuraADC2)
        Me.gbTestConf2.Controls.Add(Me.Label4)
        Me.gbTestConf2.Controls.Add(Me.tbMisuraScalata2)
        Me.gbTestConf2.Controls.Add(Me.Label11)
        Me.gbTestConf2.Controls.Add(Me.tbTipoIng2)
        Me.gbTestConf2.Controls.Add(Me.Label15)
        Me.gbTestConf2.Font = Nothing
        Me.gbTestConf2.ForeColor = System.Drawing.Color.White
        Me.gbTestConf2.Name = "gbTestConf2"
        Me.gbTestConf2.TabStop = False
        '
        'tbMisuraADC2
        '
        Me.tbMisuraADC2.AccessibleDescription = Nothing
        Me.tbMisuraADC2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraADC2, "tbMisuraADC2")
        Me.tbMisuraADC2.BackgroundImage = Nothing
        Me.tbMisuraADC2.Name = "tbMisuraADC2"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Name = "Label4"
        '
        'tbMisuraScalata2
        '
        Me.tbMisuraScalata2.AccessibleDescription = Nothing
        Me.tbMisuraScalata2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraScalata2, "tbMisuraScalata2")
        Me.tbMisuraScalata2.BackgroundImage = Nothing
        Me.tbMisuraScalata2.Name = "tbMisuraScalata2"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Name = "Label11"
        '
        'tbTipoIng2
        '
        Me.tbTipoIng2.AccessibleDescription = Nothing
        Me.tbTipoIng2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTipoIng2, "tbTipoIng2")
        Me.tbTipoIng2.BackgroundImage = Nothing
        Me.tbTipoIng2.Name = "tbTipoIng2"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Name = "Label15"
        '
        'gbTestConf1
        '
        Me.gbTestConf1.AccessibleDescription = Nothing
        Me.gbTestConf1.AccessibleName = Nothing
        resources.ApplyResources(Me.gbTestConf1, "gbTestConf1")
        Me.gbTestConf1.BackgroundImage = Nothing
        Me.gbTestConf1.Controls.Add(Me.tbMisuraADC1)
        Me.gbTestConf1.Controls.Add(Me.Label2)
        Me.gbTestConf1.Controls.Add(Me.tbMisuraScalata1)
        Me.gbTestConf1.Controls.Add(Me.Label3)
        Me.gbTestConf1.Controls.Add(Me.tbTipoIng1)
        Me.gbTestConf1.Controls.Add(Me.Label166)
        Me.gbTestConf1.Font = Nothing
        Me.gbTestConf1.ForeColor = System.Drawing.Color.White
        Me.gbTestConf1.Name = "gbTestConf1"
        Me.gbTestConf1.TabStop = False
        '
        'tbMisuraADC1
        '
        Me.tbMisuraADC1.AccessibleDescription = Nothing
        Me.tbMisuraADC1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraADC1, "tbMisuraADC1")
        Me.tbMisuraADC1.BackgroundImage = Nothing
        Me.tbMisuraADC1.Name = "tbMisuraADC1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'tbMisuraScalata1
        '
        Me.tbMisuraScalata1.AccessibleDescription = Nothing
        Me.tbMisuraScalata1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMisuraScalata1, "tbMisuraScalata1")
        Me.tbMisuraScalata1.BackgroundImage = Nothing
        Me.tbMisuraScalata1.Name = "tbMisuraScalata1"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Name = "Label3"
        '
        'tbTipoIng1
        '
        Me.tbTipoIng1.AccessibleDescription = Nothing
        Me.tbTipoIng1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbTipoIng1, "tbTipoIng1")
        Me.tbTipoIng1.BackgroundImage = Nothing
        Me.tbTipoIng1.Name = "tbTipoIng1"
        '
        'Label166
        '
        Me.Label166.AccessibleDescription = Nothing
        Me.Label166.AccessibleName = Nothing
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Name = "Label166"
        '
        'Label113
        '
        Me.Label113.AccessibleDescription = Nothing
        Me.Label113.AccessibleName = Nothing
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.White
        Me.Label113.Name = "Label113"
        '
        'pBarReading
        '
        Me.pBarReading.AccessibleDescription = Nothing
        Me.pBarReading.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarReading, "pBarReading")
        Me.pBarReading.BackgroundImage = Nothing
        Me.pBarReading.Font = Nothing
        Me.pBarReading.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.pBarReading.Name = "pBarReading"
        Me.pBarReading.Value = 50
        '
        'Label81
        '
        Me.Label81.AccessibleDescription = Nothing
        Me.Label81.AccessibleName = Nothing
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Name = "Label81"
        '
        'picLedErroreADC
        '
        Me.picLedErroreADC.AccessibleDescription = Nothing
        Me.picLedErroreADC.AccessibleName = Nothing
        resources.ApplyResources(Me.picLedErroreADC, "picLedErroreADC")
        Me.picLedErroreADC.BackgroundImage = My.Resources.Resources.led_spento
        Me.picLedErroreADC.Font = Nothing
        Me.picLedErroreADC.ImageLocation = Nothing
        Me.picLedErroreADC.Name = "picLedErroreADC"
        Me.picLedErroreADC.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackColor = System.Drawing.Color.Blue
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.Label116)
        Me.TabPage1.Controls.Add(Me.DratefenGroupBox18)
        Me.TabPage1.Controls.Add(Me.cmbModbusCom)
        Me.TabPage1.Controls.Add(Me.Label109)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        '
        'Label116
        '
        Me.Label116.AccessibleDescription = Nothing
        Me.Label116.AccessibleName = Nothing
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.White
        Me.Label116.Name = "Label116"
        '
        'DratefenGroupBox18
        '
        Me.DratefenGroupBox18.AccessibleDescription = Nothing
        Me.DratefenGroupBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox18, "DratefenGroupBox18")
        Me.DratefenGroupBox18.BackgroundImage = Nothing
        Me.DratefenGroupBox18.Controls.Add(Me.Label112)
        Me.DratefenGroupBox18.Controls.Add(Me.Label111)
        Me.DratefenGroupBox18.Controls.Add(Me.Label110)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusParity)
        Me.DratefenGroupBox18.Controls.Add(Me.cmbModbusBaud)
        Me.DratefenGroupBox18.Controls.Add(Me.numModbusAddr)
        Me.DratefenGroupBox18.Font = Nothing
        Me.DratefenGroupBox18.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox18.Name = "DratefenGroupBox18"
        Me.DratefenGroupBox18.TabStop = False
        '
        'Label112
        '
        Me.Label112.AccessibleDescription = Nothing
        Me.Label112.AccessibleName = Nothing
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Name = "Label112"
        '
        'Label111
        '
        Me.Label111.AccessibleDescription = Nothing
        Me.Label111.AccessibleName = Nothing
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Name = "Label111"
        '
        'Label110
        '
        Me.Label110.AccessibleDescription = Nothing
        Me.Label110.AccessibleName = Nothing
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Name = "Label110"
        '
        'cmbModbusParity
        '
        Me.cmbModbusParity.AccessibleDescription = Nothing
        Me.cmbModbusParity.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusParity, "cmbModbusParity")
        Me.cmbModbusParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusParity.BackgroundImage = Nothing
        Me.cmbModbusParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusParity.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusParity.FormattingEnabled = True
        Me.cmbModbusParity.Items.AddRange(New Object() {resources.GetString("cmbModbusParity.Items"), resources.GetString("cmbModbusParity.Items1"), resources.GetString("cmbModbusParity.Items2")})
        Me.cmbModbusParity.Name = "cmbModbusParity"
        '
        'cmbModbusBaud
        '
        Me.cmbModbusBaud.AccessibleDescription = Nothing
        Me.cmbModbusBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusBaud, "cmbModbusBaud")
        Me.cmbModbusBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusBaud.BackgroundImage = Nothing
        Me.cmbModbusBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusBaud.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusBaud.FormattingEnabled = True
        Me.cmbModbusBaud.Items.AddRange(New Object() {resources.GetString("cmbModbusBaud.Items"), resources.GetString("cmbModbusBaud.Items1"), resources.GetString("cmbModbusBaud.Items2"), resources.GetString("cmbModbusBaud.Items3"), resources.GetString("cmbModbusBaud.Items4"), resources.GetString("cmbModbusBaud.Items5"), resources.GetString("cmbModbusBaud.Items6")})
        Me.cmbModbusBaud.Name = "cmbModbusBaud"
        '
        'numModbusAddr
        '
        Me.numModbusAddr.AccessibleDescription = Nothing
        Me.numModbusAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.numModbusAddr, "numModbusAddr")
        Me.numModbusAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numModbusAddr.ForeColor = System.Drawing.Color.Black
        Me.numModbusAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numModbusAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numModbusAddr.Name = "numModbusAddr"
        Me.numModbusAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cmbModbusCom
        '
        Me.cmbModbusCom.AccessibleDescription = Nothing
        Me.cmbModbusCom.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbModbusCom, "cmbModbusCom")
        Me.cmbModbusCom.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbModbusCom.BackgroundImage = Nothing
        Me.cmbModbusCom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbModbusCom.ForeColor = System.Drawing.Color.Black
        Me.cmbModbusCom.FormattingEnabled = True
        Me.cmbModbusCom.Name = "cmbModbusCom"
        '
        'Label109
        '
        Me.Label109.AccessibleDescription = Nothing
        Me.Label109.AccessibleName = Nothing
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Name = "Label109"
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleDescription = Nothing
        Me.TabPage7.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BackColor = System.Drawing.Color.Blue
        Me.TabPage7.BackgroundImage = Nothing
        Me.TabPage7.Controls.Add(Me.GroupBox43)
        Me.TabPage7.Controls.Add(Me.DratefenGroupBoxProtocol)
        Me.TabPage7.Controls.Add(Me.Label133)
        Me.TabPage7.Font = Nothing
        Me.TabPage7.Name = "TabPage7"
        '
        'GroupBox43
        '
        Me.GroupBox43.AccessibleDescription = Nothing
        Me.GroupBox43.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox43, "GroupBox43")
        Me.GroupBox43.BackgroundImage = Nothing
        Me.GroupBox43.Controls.Add(Me.Label148)
        Me.GroupBox43.Controls.Add(Me.cmbMBon)
        Me.GroupBox43.Font = Nothing
        Me.GroupBox43.ForeColor = System.Drawing.Color.White
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.TabStop = False
        '
        'Label148
        '
        Me.Label148.AccessibleDescription = Nothing
        Me.Label148.AccessibleName = Nothing
        resources.ApplyResources(Me.Label148, "Label148")
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Name = "Label148"
        '
        'cmbMBon
        '
        Me.cmbMBon.AccessibleDescription = Nothing
        Me.cmbMBon.AccessibleName = Nothing
        resources.ApplyResources(Me.cmbMBon, "cmbMBon")
        Me.cmbMBon.BackColor = System.Drawing.Color.LightSkyBlue
        Me.cmbMBon.BackgroundImage = Nothing
        Me.cmbMBon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMBon.ForeColor = System.Drawing.Color.Black
        Me.cmbMBon.FormattingEnabled = True
        Me.cmbMBon.Items.AddRange(New Object() {resources.GetString("cmbMBon.Items"), resources.GetString("cmbMBon.Items1")})
        Me.cmbMBon.Name = "cmbMBon"
        '
        'DratefenGroupBoxProtocol
        '
        Me.DratefenGroupBoxProtocol.AccessibleDescription = Nothing
        Me.DratefenGroupBoxProtocol.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBoxProtocol, "DratefenGroupBoxProtocol")
        Me.DratefenGroupBoxProtocol.BackgroundImage = Nothing
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxDelay)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label119)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label89)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewParity)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.NumericUpDownModbusNewAddr)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label139)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.Label138)
        Me.DratefenGroupBoxProtocol.Controls.Add(Me.ComboBoxNewBaud)
        Me.DratefenGroupBoxProtocol.Font = Nothing
        Me.DratefenGroupBoxProtocol.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBoxProtocol.Name = "DratefenGroupBoxProtocol"
        Me.DratefenGroupBoxProtocol.TabStop = False
        '
        'ComboBoxDelay
        '
        Me.ComboBoxDelay.AccessibleDescription = Nothing
        Me.ComboBoxDelay.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxDelay, "ComboBoxDelay")
        Me.ComboBoxDelay.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxDelay.BackgroundImage = Nothing
        Me.ComboBoxDelay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDelay.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxDelay.FormattingEnabled = True
        Me.ComboBoxDelay.Items.AddRange(New Object() {resources.GetString("ComboBoxDelay.Items"), resources.GetString("ComboBoxDelay.Items1")})
    End Sub
End Class
