Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        Me.Label103.ForeColor = System.Drawing.Color.White
        Me.Label103.Name = "Label103"
        Me.Label193.AccessibleDescription = Nothing
        Me.Label193.AccessibleName = Nothing
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.Font = Nothing
        Me.Label193.ForeColor = System.Drawing.Color.White
        Me.Label193.Name = "Label193"
        Me.Label115.AccessibleDescription = Nothing
        Me.Label115.AccessibleName = Nothing
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.BackColor = System.Drawing.Color.Transparent
        Me.Label115.ForeColor = System.Drawing.Color.White
        Me.Label115.Name = "Label115"
        Me.btnRicercaMan.AccessibleDescription = Nothing
        Me.btnRicercaMan.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRicercaMan, "btnRicercaMan")
        Me.btnRicercaMan.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaMan.BackgroundImage = Nothing
        Me.btnRicercaMan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaMan.Font = Nothing
        Me.btnRicercaMan.Image = My.Resources.Resources.ricerca_trasp
        Me.btnRicercaMan.Name = "btnRicercaMan"
        Me.btnRicercaMan.UseVisualStyleBackColor = False
        Me.Label99.AccessibleDescription = Nothing
        Me.Label99.AccessibleName = Nothing
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.White
        Me.Label99.Name = "Label99"
        Me.Label137.AccessibleDescription = Nothing
        Me.Label137.AccessibleName = Nothing
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Name = "Label137"
        Me.Label104.AccessibleDescription = Nothing
        Me.Label104.AccessibleName = Nothing
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.White
        Me.Label104.Name = "Label104"
        Me.Label102.AccessibleDescription = Nothing
        Me.Label102.AccessibleName = Nothing
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.White
        Me.Label102.Name = "Label102"
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Name = "Label33"
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Name = "Label13"
        Me.btnOffline.AccessibleDescription = Nothing
        Me.btnOffline.AccessibleName = Nothing
        resources.ApplyResources(Me.btnOffline, "btnOffline")
        Me.btnOffline.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnOffline.BackgroundImage = My.Resources.Resources.offline_trasp_Z
        Me.btnOffline.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOffline.Font = Nothing
        Me.btnOffline.Name = "btnOffline"
        Me.btnOffline.UseVisualStyleBackColor = False
        Me.btnRicercaAut.AccessibleDescription = Nothing
        Me.btnRicercaAut.AccessibleName = Nothing
        resources.ApplyResources(Me.btnRicercaAut, "btnRicercaAut")
        Me.btnRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnRicercaAut.BackgroundImage = Nothing
        Me.btnRicercaAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRicercaAut.Font = Nothing
        Me.btnRicercaAut.Image = My.Resources.Resources.ricerca_auto_trasp_ok
        Me.btnRicercaAut.Name = "btnRicercaAut"
        Me.btnRicercaAut.UseVisualStyleBackColor = False
        Me.PictureBox3.AccessibleDescription = Nothing
        Me.PictureBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Font = Nothing
        Me.PictureBox3.ImageLocation = Nothing
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        Me.TabPage31.AccessibleDescription = Nothing
        Me.TabPage31.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage31, "TabPage31")
        Me.TabPage31.BackColor = System.Drawing.Color.Blue
        Me.TabPage31.BackgroundImage = Nothing
        Me.TabPage31.Controls.Add(Me.Label107)
        Me.TabPage31.Controls.Add(Me.Label106)
        Me.TabPage31.Controls.Add(Me.btnStopRicAut)
        Me.TabPage31.Controls.Add(Me.pBarRicercaAut)
        Me.TabPage31.Font = Nothing
        Me.TabPage31.ForeColor = System.Drawing.Color.Black
        Me.TabPage31.Name = "TabPage31"
        Me.Label107.AccessibleDescription = Nothing
        Me.Label107.AccessibleName = Nothing
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.White
        Me.Label107.Name = "Label107"
        Me.Label106.AccessibleDescription = Nothing
        Me.Label106.AccessibleName = Nothing
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.White
        Me.Label106.Name = "Label106"
        Me.btnStopRicAut.AccessibleDescription = Nothing
        Me.btnStopRicAut.AccessibleName = Nothing
        resources.ApplyResources(Me.btnStopRicAut, "btnStopRicAut")
        Me.btnStopRicAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnStopRicAut.BackgroundImage = Nothing
        Me.btnStopRicAut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStopRicAut.Font = Nothing
        Me.btnStopRicAut.Image = My.Resources.Resources.stop_trasp
        Me.btnStopRicAut.Name = "btnStopRicAut"
        Me.btnStopRicAut.UseVisualStyleBackColor = False
        Me.pBarRicercaAut.AccessibleDescription = Nothing
        Me.pBarRicercaAut.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarRicercaAut, "pBarRicercaAut")
        Me.pBarRicercaAut.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarRicercaAut.BackgroundImage = Nothing
        Me.pBarRicercaAut.Font = Nothing
        Me.pBarRicercaAut.Name = "pBarRicercaAut"
        Me.pBarRicercaAut.Value = 50
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackColor = System.Drawing.Color.Blue
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.ComboBoxSpeed)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.DratefenGroupBox11)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.ForeColor = System.Drawing.Color.Black
        Me.TabPage2.Name = "TabPage2"
        Me.ComboBoxSpeed.AccessibleDescription = Nothing
        Me.ComboBoxSpeed.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxSpeed, "ComboBoxSpeed")
        Me.ComboBoxSpeed.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxSpeed.BackgroundImage = Nothing
        Me.ComboBoxSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSpeed.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxSpeed.FormattingEnabled = True
        Me.ComboBoxSpeed.Items.AddRange(New Object() {resources.GetString("ComboBoxSpeed.Items"), resources.GetString("ComboBoxSpeed.Items1")})
        Me.ComboBoxSpeed.Name = "ComboBoxSpeed"
        Me.Label130.AccessibleDescription = Nothing
        Me.Label130.AccessibleName = Nothing
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.ForeColor = System.Drawing.Color.White
        Me.Label130.Name = "Label130"
        Me.DratefenGroupBox11.AccessibleDescription = Nothing
        Me.DratefenGroupBox11.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox11, "DratefenGroupBox11")
        Me.DratefenGroupBox11.BackgroundImage = Nothing
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxIN4Type)
        Me.DratefenGroupBox11.Controls.Add(Me.Label14)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxIN3Type)
        Me.DratefenGroupBox11.Controls.Add(Me.Label43)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxIN2Type)
        Me.DratefenGroupBox11.Controls.Add(Me.Label41)
        Me.DratefenGroupBox11.Controls.Add(Me.ComboBoxIN1Type)
        Me.DratefenGroupBox11.Controls.Add(Me.Label8)
        Me.DratefenGroupBox11.Font = Nothing
        Me.DratefenGroupBox11.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox11.Name = "DratefenGroupBox11"
        Me.DratefenGroupBox11.TabStop = False
        Me.ComboBoxIN4Type.AccessibleDescription = Nothing
        Me.ComboBoxIN4Type.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxIN4Type, "ComboBoxIN4Type")
        Me.ComboBoxIN4Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxIN4Type.BackgroundImage = Nothing
        Me.ComboBoxIN4Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxIN4Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxIN4Type.FormattingEnabled = True
        Me.ComboBoxIN4Type.Items.AddRange(New Object() {resources.GetString("ComboBoxIN4Type.Items"), resources.GetString("ComboBoxIN4Type.Items1"), resources.GetString("ComboBoxIN4Type.Items2")})
        Me.ComboBoxIN4Type.Name = "ComboBoxIN4Type"
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Name = "Label14"
        Me.ComboBoxIN3Type.AccessibleDescription = Nothing
        Me.ComboBoxIN3Type.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxIN3Type, "ComboBoxIN3Type")
        Me.ComboBoxIN3Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxIN3Type.BackgroundImage = Nothing
        Me.ComboBoxIN3Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxIN3Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxIN3Type.FormattingEnabled = True
        Me.ComboBoxIN3Type.Items.AddRange(New Object() {resources.GetString("ComboBoxIN3Type.Items"), resources.GetString("ComboBoxIN3Type.Items1"), resources.GetString("ComboBoxIN3Type.Items2")})
        Me.ComboBoxIN3Type.Name = "ComboBoxIN3Type"
        Me.Label43.AccessibleDescription = Nothing
        Me.Label43.AccessibleName = Nothing
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Name = "Label43"
        Me.ComboBoxIN2Type.AccessibleDescription = Nothing
        Me.ComboBoxIN2Type.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxIN2Type, "ComboBoxIN2Type")
        Me.ComboBoxIN2Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxIN2Type.BackgroundImage = Nothing
        Me.ComboBoxIN2Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxIN2Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxIN2Type.FormattingEnabled = True
        Me.ComboBoxIN2Type.Items.AddRange(New Object() {resources.GetString("ComboBoxIN2Type.Items"), resources.GetString("ComboBoxIN2Type.Items1"), resources.GetString("ComboBoxIN2Type.Items2")})
        Me.ComboBoxIN2Type.Name = "ComboBoxIN2Type"
        Me.Label41.AccessibleDescription = Nothing
        Me.Label41.AccessibleName = Nothing
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Name = "Label41"
        Me.ComboBoxIN1Type.AccessibleDescription = Nothing
        Me.ComboBoxIN1Type.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxIN1Type, "ComboBoxIN1Type")
        Me.ComboBoxIN1Type.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxIN1Type.BackgroundImage = Nothing
        Me.ComboBoxIN1Type.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxIN1Type.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxIN1Type.FormattingEnabled = True
        Me.ComboBoxIN1Type.Items.AddRange(New Object() {resources.GetString("ComboBoxIN1Type.Items"), resources.GetString("ComboBoxIN1Type.Items1"), resources.GetString("ComboBoxIN1Type.Items2")})
        Me.ComboBoxIN1Type.Name = "ComboBoxIN1Type"
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Name = "Label8"
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Name = "Label7"
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackColor = System.Drawing.Color.Blue
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.GroupBoxLimiti4)
        Me.TabPage3.Controls.Add(Me.GroupBoxLimiti3)
        Me.TabPage3.Controls.Add(Me.GroupBoxLimiti2)
        Me.TabPage3.Controls.Add(Me.GroupBoxLimiti1)
        Me.TabPage3.Controls.Add(Me.Label67)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.ForeColor = System.Drawing.Color.White
        Me.TabPage3.Name = "TabPage3"
        Me.GroupBoxLimiti4.AccessibleDescription = Nothing
        Me.GroupBoxLimiti4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimiti4, "GroupBoxLimiti4")
        Me.GroupBoxLimiti4.BackgroundImage = Nothing
        Me.GroupBoxLimiti4.Controls.Add(Me.tbUnitaMisuraFi4)
        Me.GroupBoxLimiti4.Controls.Add(Me.nudFineScala4)
        Me.GroupBoxLimiti4.Controls.Add(Me.tbUnitaMisuraIn4)
        Me.GroupBoxLimiti4.Controls.Add(Me.Label58)
        Me.GroupBoxLimiti4.Controls.Add(Me.nudInizioScala4)
        Me.GroupBoxLimiti4.Controls.Add(Me.Label60)
        Me.GroupBoxLimiti4.Font = Nothing
        Me.GroupBoxLimiti4.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimiti4.Name = "GroupBoxLimiti4"
        Me.GroupBoxLimiti4.TabStop = False
        Me.tbUnitaMisuraFi4.AccessibleDescription = Nothing
        Me.tbUnitaMisuraFi4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraFi4, "tbUnitaMisuraFi4")
        Me.tbUnitaMisuraFi4.BackgroundImage = Nothing
        Me.tbUnitaMisuraFi4.Name = "tbUnitaMisuraFi4"
        Me.tbUnitaMisuraFi4.ReadOnly = True
        Me.nudFineScala4.AccessibleDescription = Nothing
        Me.nudFineScala4.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScala4, "nudFineScala4")
        Me.nudFineScala4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScala4.ForeColor = System.Drawing.Color.Black
        Me.nudFineScala4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudFineScala4.Name = "nudFineScala4"
        Me.nudFineScala4.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.tbUnitaMisuraIn4.AccessibleDescription = Nothing
        Me.tbUnitaMisuraIn4.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraIn4, "tbUnitaMisuraIn4")
        Me.tbUnitaMisuraIn4.BackgroundImage = Nothing
        Me.tbUnitaMisuraIn4.Name = "tbUnitaMisuraIn4"
        Me.tbUnitaMisuraIn4.ReadOnly = True
        Me.Label58.AccessibleDescription = Nothing
        Me.Label58.AccessibleName = Nothing
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Name = "Label58"
        Me.nudInizioScala4.AccessibleDescription = Nothing
        Me.nudInizioScala4.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScala4, "nudInizioScala4")
        Me.nudInizioScala4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScala4.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScala4.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudInizioScala4.Name = "nudInizioScala4"
        Me.nudInizioScala4.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Label60.AccessibleDescription = Nothing
        Me.Label60.AccessibleName = Nothing
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.ForeColor = System.Drawing.Color.White
        Me.Label60.Name = "Label60"
        Me.GroupBoxLimiti3.AccessibleDescription = Nothing
        Me.GroupBoxLimiti3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimiti3, "GroupBoxLimiti3")
        Me.GroupBoxLimiti3.BackgroundImage = Nothing
        Me.GroupBoxLimiti3.Controls.Add(Me.tbUnitaMisuraFi3)
        Me.GroupBoxLimiti3.Controls.Add(Me.nudFineScala3)
        Me.GroupBoxLimiti3.Controls.Add(Me.tbUnitaMisuraIn3)
        Me.GroupBoxLimiti3.Controls.Add(Me.Label55)
        Me.GroupBoxLimiti3.Controls.Add(Me.nudInizioScala3)
        Me.GroupBoxLimiti3.Controls.Add(Me.Label57)
        Me.GroupBoxLimiti3.Font = Nothing
        Me.GroupBoxLimiti3.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimiti3.Name = "GroupBoxLimiti3"
        Me.GroupBoxLimiti3.TabStop = False
        Me.tbUnitaMisuraFi3.AccessibleDescription = Nothing
        Me.tbUnitaMisuraFi3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraFi3, "tbUnitaMisuraFi3")
        Me.tbUnitaMisuraFi3.BackgroundImage = Nothing
        Me.tbUnitaMisuraFi3.Name = "tbUnitaMisuraFi3"
        Me.tbUnitaMisuraFi3.ReadOnly = True
        Me.nudFineScala3.AccessibleDescription = Nothing
        Me.nudFineScala3.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScala3, "nudFineScala3")
        Me.nudFineScala3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScala3.ForeColor = System.Drawing.Color.Black
        Me.nudFineScala3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudFineScala3.Name = "nudFineScala3"
        Me.nudFineScala3.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.tbUnitaMisuraIn3.AccessibleDescription = Nothing
        Me.tbUnitaMisuraIn3.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraIn3, "tbUnitaMisuraIn3")
        Me.tbUnitaMisuraIn3.BackgroundImage = Nothing
        Me.tbUnitaMisuraIn3.Name = "tbUnitaMisuraIn3"
        Me.tbUnitaMisuraIn3.ReadOnly = True
        Me.Label55.AccessibleDescription = Nothing
        Me.Label55.AccessibleName = Nothing
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Name = "Label55"
        Me.nudInizioScala3.AccessibleDescription = Nothing
        Me.nudInizioScala3.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScala3, "nudInizioScala3")
        Me.nudInizioScala3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScala3.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScala3.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudInizioScala3.Name = "nudInizioScala3"
        Me.nudInizioScala3.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Label57.AccessibleDescription = Nothing
        Me.Label57.AccessibleName = Nothing
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Name = "Label57"
        Me.GroupBoxLimiti2.AccessibleDescription = Nothing
        Me.GroupBoxLimiti2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimiti2, "GroupBoxLimiti2")
        Me.GroupBoxLimiti2.BackgroundImage = Nothing
        Me.GroupBoxLimiti2.Controls.Add(Me.tbUnitaMisuraFi2)
        Me.GroupBoxLimiti2.Controls.Add(Me.nudFineScala2)
        Me.GroupBoxLimiti2.Controls.Add(Me.tbUnitaMisuraIn2)
        Me.GroupBoxLimiti2.Controls.Add(Me.Label48)
        Me.GroupBoxLimiti2.Controls.Add(Me.nudInizioScala2)
        Me.GroupBoxLimiti2.Controls.Add(Me.Label54)
        Me.GroupBoxLimiti2.Font = Nothing
        Me.GroupBoxLimiti2.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimiti2.Name = "GroupBoxLimiti2"
        Me.GroupBoxLimiti2.TabStop = False
        Me.tbUnitaMisuraFi2.AccessibleDescription = Nothing
        Me.tbUnitaMisuraFi2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraFi2, "tbUnitaMisuraFi2")
        Me.tbUnitaMisuraFi2.BackgroundImage = Nothing
        Me.tbUnitaMisuraFi2.Name = "tbUnitaMisuraFi2"
        Me.tbUnitaMisuraFi2.ReadOnly = True
        Me.nudFineScala2.AccessibleDescription = Nothing
        Me.nudFineScala2.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScala2, "nudFineScala2")
        Me.nudFineScala2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScala2.ForeColor = System.Drawing.Color.Black
        Me.nudFineScala2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudFineScala2.Name = "nudFineScala2"
        Me.nudFineScala2.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.tbUnitaMisuraIn2.AccessibleDescription = Nothing
        Me.tbUnitaMisuraIn2.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraIn2, "tbUnitaMisuraIn2")
        Me.tbUnitaMisuraIn2.BackgroundImage = Nothing
        Me.tbUnitaMisuraIn2.Name = "tbUnitaMisuraIn2"
        Me.tbUnitaMisuraIn2.ReadOnly = True
        Me.Label48.AccessibleDescription = Nothing
        Me.Label48.AccessibleName = Nothing
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Name = "Label48"
        Me.nudInizioScala2.AccessibleDescription = Nothing
        Me.nudInizioScala2.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScala2, "nudInizioScala2")
        Me.nudInizioScala2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScala2.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScala2.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudInizioScala2.Name = "nudInizioScala2"
        Me.nudInizioScala2.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Label54.AccessibleDescription = Nothing
        Me.Label54.AccessibleName = Nothing
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Name = "Label54"
        Me.GroupBoxLimiti1.AccessibleDescription = Nothing
        Me.GroupBoxLimiti1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimiti1, "GroupBoxLimiti1")
        Me.GroupBoxLimiti1.BackgroundImage = Nothing
        Me.GroupBoxLimiti1.Controls.Add(Me.tbUnitaMisuraFi1)
        Me.GroupBoxLimiti1.Controls.Add(Me.nudFineScala1)
        Me.GroupBoxLimiti1.Controls.Add(Me.tbUnitaMisuraIn1)
        Me.GroupBoxLimiti1.Controls.Add(Me.Label12)
        Me.GroupBoxLimiti1.Controls.Add(Me.nudInizioScala1)
        Me.GroupBoxLimiti1.Controls.Add(Me.Label9)
        Me.GroupBoxLimiti1.Font = Nothing
        Me.GroupBoxLimiti1.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimiti1.Name = "GroupBoxLimiti1"
        Me.GroupBoxLimiti1.TabStop = False
        Me.tbUnitaMisuraFi1.AccessibleDescription = Nothing
        Me.tbUnitaMisuraFi1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraFi1, "tbUnitaMisuraFi1")
        Me.tbUnitaMisuraFi1.BackgroundImage = Nothing
        Me.tbUnitaMisuraFi1.Name = "tbUnitaMisuraFi1"
        Me.tbUnitaMisuraFi1.ReadOnly = True
        Me.nudFineScala1.AccessibleDescription = Nothing
        Me.nudFineScala1.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScala1, "nudFineScala1")
        Me.nudFineScala1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScala1.ForeColor = System.Drawing.Color.Black
        Me.nudFineScala1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudFineScala1.Name = "nudFineScala1"
        Me.nudFineScala1.Value = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.tbUnitaMisuraIn1.AccessibleDescription = Nothing
        Me.tbUnitaMisuraIn1.AccessibleName = Nothing
        resources.ApplyResources(Me.tbUnitaMisuraIn1, "tbUnitaMisuraIn1")
        Me.tbUnitaMisuraIn1.BackgroundImage = Nothing
        Me.tbUnitaMisuraIn1.Name = "tbUnitaMisuraIn1"
        Me.tbUnitaMisuraIn1.ReadOnly = True
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Name = "Label12"
        Me.nudInizioScala1.AccessibleDescription = Nothing
        Me.nudInizioScala1.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScala1, "nudInizioScala1")
        Me.nudInizioScala1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScala1.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScala1.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudInizioScala1.Name = "nudInizioScala1"
        Me.nudInizioScala1.Value = New Decimal(New Integer() {4000, 0, 0, 0})
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Name = "Label9"
        Me.Label67.AccessibleDescription = Nothing
        Me.Label67.AccessibleName = Nothing
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Name = "Label67"
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackColor = System.Drawing.Color.Blue
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.GroupBoxLimitiMisura4)
        Me.TabPage4.Controls.Add(Me.GroupBoxLimitiMisura3)
        Me.TabPage4.Controls.Add(Me.GroupBoxLimitiMisura2)
        Me.TabPage4.Controls.Add(Me.GroupBoxLimitiMisura1)
        Me.TabPage4.Controls.Add(Me.Label69)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.ForeColor = System.Drawing.Color.Black
        Me.TabPage4.Name = "TabPage4"
        Me.GroupBoxLimitiMisura4.AccessibleDescription = Nothing
        Me.GroupBoxLimitiMisura4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimitiMisura4, "GroupBoxLimitiMisura4")
        Me.GroupBoxLimitiMisura4.BackgroundImage = Nothing
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.Label78)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.Label79)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.txtFineScalaIngresso4)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.nudFineScalaIngresso4)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.Label82)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.Label83)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.txtInizioScalaIngresso4)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.nudInizioScalaIngresso4)
        Me.GroupBoxLimitiMisura4.Controls.Add(Me.Label84)
        Me.GroupBoxLimitiMisura4.Font = Nothing
        Me.GroupBoxLimitiMisura4.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimitiMisura4.Name = "GroupBoxLimitiMisura4"
        Me.GroupBoxLimitiMisura4.TabStop = False
        Me.Label78.AccessibleDescription = Nothing
        Me.Label78.AccessibleName = Nothing
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Name = "Label78"
        Me.Label79.AccessibleDescription = Nothing
        Me.Label79.AccessibleName = Nothing
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Name = "Label79"
        Me.txtFineScalaIngresso4.AccessibleDescription = Nothing
        Me.txtFineScalaIngresso4.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFineScalaIngresso4, "txtFineScalaIngresso4")
        Me.txtFineScalaIngresso4.BackgroundImage = Nothing
        Me.txtFineScalaIngresso4.Name = "txtFineScalaIngresso4"
        Me.nudFineScalaIngresso4.AccessibleDescription = Nothing
        Me.nudFineScalaIngresso4.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScalaIngresso4, "nudFineScalaIngresso4")
        Me.nudFineScalaIngresso4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScalaIngresso4.ForeColor = System.Drawing.Color.Black
        Me.nudFineScalaIngresso4.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudFineScalaIngresso4.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudFineScalaIngresso4.Name = "nudFineScalaIngresso4"
        Me.nudFineScalaIngresso4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label82.AccessibleDescription = Nothing
        Me.Label82.AccessibleName = Nothing
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.White
        Me.Label82.Name = "Label82"
        Me.Label83.AccessibleDescription = Nothing
        Me.Label83.AccessibleName = Nothing
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.White
        Me.Label83.Name = "Label83"
        Me.txtInizioScalaIngresso4.AccessibleDescription = Nothing
        Me.txtInizioScalaIngresso4.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInizioScalaIngresso4, "txtInizioScalaIngresso4")
        Me.txtInizioScalaIngresso4.BackgroundImage = Nothing
        Me.txtInizioScalaIngresso4.Name = "txtInizioScalaIngresso4"
        Me.nudInizioScalaIngresso4.AccessibleDescription = Nothing
        Me.nudInizioScalaIngresso4.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScalaIngresso4, "nudInizioScalaIngresso4")
        Me.nudInizioScalaIngresso4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScalaIngresso4.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScalaIngresso4.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudInizioScalaIngresso4.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudInizioScalaIngresso4.Name = "nudInizioScalaIngresso4"
        Me.nudInizioScalaIngresso4.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label84.AccessibleDescription = Nothing
        Me.Label84.AccessibleName = Nothing
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Name = "Label84"
        Me.GroupBoxLimitiMisura3.AccessibleDescription = Nothing
        Me.GroupBoxLimitiMisura3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimitiMisura3, "GroupBoxLimitiMisura3")
        Me.GroupBoxLimitiMisura3.BackgroundImage = Nothing
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.Label72)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.Label73)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.txtFineScalaIngresso3)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.nudFineScalaIngresso3)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.Label74)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.Label76)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.txtInizioScalaIngresso3)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.nudInizioScalaIngresso3)
        Me.GroupBoxLimitiMisura3.Controls.Add(Me.Label77)
        Me.GroupBoxLimitiMisura3.Font = Nothing
        Me.GroupBoxLimitiMisura3.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimitiMisura3.Name = "GroupBoxLimitiMisura3"
        Me.GroupBoxLimitiMisura3.TabStop = False
        Me.Label72.AccessibleDescription = Nothing
        Me.Label72.AccessibleName = Nothing
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Name = "Label72"
        Me.Label73.AccessibleDescription = Nothing
        Me.Label73.AccessibleName = Nothing
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Name = "Label73"
        Me.txtFineScalaIngresso3.AccessibleDescription = Nothing
        Me.txtFineScalaIngresso3.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFineScalaIngresso3, "txtFineScalaIngresso3")
        Me.txtFineScalaIngresso3.BackgroundImage = Nothing
        Me.txtFineScalaIngresso3.Name = "txtFineScalaIngresso3"
        Me.nudFineScalaIngresso3.AccessibleDescription = Nothing
        Me.nudFineScalaIngresso3.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScalaIngresso3, "nudFineScalaIngresso3")
        Me.nudFineScalaIngresso3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScalaIngresso3.ForeColor = System.Drawing.Color.Black
        Me.nudFineScalaIngresso3.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudFineScalaIngresso3.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudFineScalaIngresso3.Name = "nudFineScalaIngresso3"
        Me.nudFineScalaIngresso3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label74.AccessibleDescription = Nothing
        Me.Label74.AccessibleName = Nothing
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Name = "Label74"
        Me.Label76.AccessibleDescription = Nothing
        Me.Label76.AccessibleName = Nothing
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Name = "Label76"
        Me.txtInizioScalaIngresso3.AccessibleDescription = Nothing
        Me.txtInizioScalaIngresso3.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInizioScalaIngresso3, "txtInizioScalaIngresso3")
        Me.txtInizioScalaIngresso3.BackgroundImage = Nothing
        Me.txtInizioScalaIngresso3.Name = "txtInizioScalaIngresso3"
        Me.nudInizioScalaIngresso3.AccessibleDescription = Nothing
        Me.nudInizioScalaIngresso3.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScalaIngresso3, "nudInizioScalaIngresso3")
        Me.nudInizioScalaIngresso3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScalaIngresso3.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScalaIngresso3.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudInizioScalaIngresso3.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudInizioScalaIngresso3.Name = "nudInizioScalaIngresso3"
        Me.nudInizioScalaIngresso3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label77.AccessibleDescription = Nothing
        Me.Label77.AccessibleName = Nothing
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Name = "Label77"
        Me.GroupBoxLimitiMisura2.AccessibleDescription = Nothing
        Me.GroupBoxLimitiMisura2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimitiMisura2, "GroupBoxLimitiMisura2")
        Me.GroupBoxLimitiMisura2.BackgroundImage = Nothing
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.Label64)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.Label65)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.txtFineScalaIngresso2)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.nudFineScalaIngresso2)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.Label66)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.Label70)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.txtInizioScalaIngresso2)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.nudInizioScalaIngresso2)
        Me.GroupBoxLimitiMisura2.Controls.Add(Me.Label71)
        Me.GroupBoxLimitiMisura2.Font = Nothing
        Me.GroupBoxLimitiMisura2.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimitiMisura2.Name = "GroupBoxLimitiMisura2"
        Me.GroupBoxLimitiMisura2.TabStop = False
        Me.Label64.AccessibleDescription = Nothing
        Me.Label64.AccessibleName = Nothing
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Name = "Label64"
        Me.Label65.AccessibleDescription = Nothing
        Me.Label65.AccessibleName = Nothing
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Name = "Label65"
        Me.txtFineScalaIngresso2.AccessibleDescription = Nothing
        Me.txtFineScalaIngresso2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFineScalaIngresso2, "txtFineScalaIngresso2")
        Me.txtFineScalaIngresso2.BackgroundImage = Nothing
        Me.txtFineScalaIngresso2.Name = "txtFineScalaIngresso2"
        Me.nudFineScalaIngresso2.AccessibleDescription = Nothing
        Me.nudFineScalaIngresso2.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScalaIngresso2, "nudFineScalaIngresso2")
        Me.nudFineScalaIngresso2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScalaIngresso2.ForeColor = System.Drawing.Color.Black
        Me.nudFineScalaIngresso2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudFineScalaIngresso2.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudFineScalaIngresso2.Name = "nudFineScalaIngresso2"
        Me.nudFineScalaIngresso2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label66.AccessibleDescription = Nothing
        Me.Label66.AccessibleName = Nothing
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Name = "Label66"
        Me.Label70.AccessibleDescription = Nothing
        Me.Label70.AccessibleName = Nothing
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Name = "Label70"
        Me.txtInizioScalaIngresso2.AccessibleDescription = Nothing
        Me.txtInizioScalaIngresso2.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInizioScalaIngresso2, "txtInizioScalaIngresso2")
        Me.txtInizioScalaIngresso2.BackgroundImage = Nothing
        Me.txtInizioScalaIngresso2.Name = "txtInizioScalaIngresso2"
        Me.nudInizioScalaIngresso2.AccessibleDescription = Nothing
        Me.nudInizioScalaIngresso2.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScalaIngresso2, "nudInizioScalaIngresso2")
        Me.nudInizioScalaIngresso2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScalaIngresso2.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScalaIngresso2.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudInizioScalaIngresso2.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudInizioScalaIngresso2.Name = "nudInizioScalaIngresso2"
        Me.nudInizioScalaIngresso2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label71.AccessibleDescription = Nothing
        Me.Label71.AccessibleName = Nothing
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Name = "Label71"
        Me.GroupBoxLimitiMisura1.AccessibleDescription = Nothing
        Me.GroupBoxLimitiMisura1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBoxLimitiMisura1, "GroupBoxLimitiMisura1")
        Me.GroupBoxLimitiMisura1.BackgroundImage = Nothing
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.Label63)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.Label56)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.txtFineScalaIngresso1)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.nudFineScalaIngresso1)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.Label59)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.Label53)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.txtInizioScalaIngresso1)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.nudInizioScalaIngresso1)
        Me.GroupBoxLimitiMisura1.Controls.Add(Me.Label68)
        Me.GroupBoxLimitiMisura1.Font = Nothing
        Me.GroupBoxLimitiMisura1.ForeColor = System.Drawing.Color.White
        Me.GroupBoxLimitiMisura1.Name = "GroupBoxLimitiMisura1"
        Me.GroupBoxLimitiMisura1.TabStop = False
        Me.Label63.AccessibleDescription = Nothing
        Me.Label63.AccessibleName = Nothing
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Name = "Label63"
        Me.Label56.AccessibleDescription = Nothing
        Me.Label56.AccessibleName = Nothing
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Name = "Label56"
        Me.txtFineScalaIngresso1.AccessibleDescription = Nothing
        Me.txtFineScalaIngresso1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtFineScalaIngresso1, "txtFineScalaIngresso1")
        Me.txtFineScalaIngresso1.BackgroundImage = Nothing
        Me.txtFineScalaIngresso1.Name = "txtFineScalaIngresso1"
        Me.nudFineScalaIngresso1.AccessibleDescription = Nothing
        Me.nudFineScalaIngresso1.AccessibleName = Nothing
        resources.ApplyResources(Me.nudFineScalaIngresso1, "nudFineScalaIngresso1")
        Me.nudFineScalaIngresso1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudFineScalaIngresso1.ForeColor = System.Drawing.Color.Black
        Me.nudFineScalaIngresso1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudFineScalaIngresso1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudFineScalaIngresso1.Name = "nudFineScalaIngresso1"
        Me.nudFineScalaIngresso1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label59.AccessibleDescription = Nothing
        Me.Label59.AccessibleName = Nothing
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Name = "Label59"
        Me.Label53.AccessibleDescription = Nothing
        Me.Label53.AccessibleName = Nothing
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Name = "Label53"
        Me.txtInizioScalaIngresso1.AccessibleDescription = Nothing
        Me.txtInizioScalaIngresso1.AccessibleName = Nothing
        resources.ApplyResources(Me.txtInizioScalaIngresso1, "txtInizioScalaIngresso1")
        Me.txtInizioScalaIngresso1.BackgroundImage = Nothing
        Me.txtInizioScalaIngresso1.Name = "txtInizioScalaIngresso1"
        Me.nudInizioScalaIngresso1.AccessibleDescription = Nothing
        Me.nudInizioScalaIngresso1.AccessibleName = Nothing
        resources.ApplyResources(Me.nudInizioScalaIngresso1, "nudInizioScalaIngresso1")
        Me.nudInizioScalaIngresso1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.nudInizioScalaIngresso1.ForeColor = System.Drawing.Color.Black
        Me.nudInizioScalaIngresso1.Maximum = New Decimal(New Integer() {32000, 0, 0, 0})
        Me.nudInizioScalaIngresso1.Minimum = New Decimal(New Integer() {32000, 0, 0, -2147483648})
        Me.nudInizioScalaIngresso1.Name = "nudInizioScalaIngresso1"
        Me.nudInizioScalaIngresso1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Label68.AccessibleDescription = Nothing
        Me.Label68.AccessibleName = Nothing
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Name = "Label68"
        Me.Label69.AccessibleDescription = Nothing
        Me.Label69.AccessibleName = Nothing
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Name = "Label69"
        Me.TabPage26.AccessibleDescription = Nothing
        Me.TabPage26.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage26, "TabPage26")
        Me.TabPage26.BackColor = System.Drawing.Color.Blue
        Me.TabPage26.BackgroundImage = Nothing
        Me.TabPage26.Controls.Add(Me.pBar1)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox2)
        Me.TabPage26.Controls.Add(Me.DratefenGroupBox1)
        Me.TabPage26.Controls.Add(Me.Btn_InviaCfg)
        Me.TabPage26.Controls.Add(Me.Label46)
        Me.TabPage26.Controls.Add(Me.Label162)
        Me.TabPage26.Controls.Add(Me.Label94)
        Me.TabPage26.Controls.Add(Me.ButtonTornaMenuCfg)
        Me.TabPage26.Controls.Add(Me.Label44)
        Me.TabPage26.Controls.Add(Me.Label42)
        Me.TabPage26.Controls.Add(Me.btnSaveCfgFile)
        Me.TabPage26.Font = Nothing
        Me.TabPage26.ForeColor = System.Drawing.Color.Black
        Me.TabPage26.Name = "TabPage26"
        Me.pBar1.AccessibleDescription = Nothing
        Me.pBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.pBar1, "pBar1")
        Me.pBar1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBar1.BackgroundImage = Nothing
        Me.pBar1.Font = Nothing
        Me.pBar1.Name = "pBar1"
        Me.pBar1.Value = 35
        Me.DratefenGroupBox2.AccessibleDescription = Nothing
        Me.DratefenGroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox2, "DratefenGroupBox2")
        Me.DratefenGroupBox2.BackgroundImage = Nothing
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog4)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog5)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog1)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP4)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog2)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP3)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog3)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP5)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP2)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog6)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP6)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog7)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP1)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP8)
        Me.DratefenGroupBox2.Controls.Add(Me.LabelDIP7)
        Me.DratefenGroupBox2.Controls.Add(Me.picSwitchAnalog8)
        Me.DratefenGroupBox2.Font = Nothing
        Me.DratefenGroupBox2.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox2.Name = "DratefenGroupBox2"
        Me.DratefenGroupBox2.TabStop = False
        Me.picSwitchAnalog4.AccessibleDescription = Nothing
        Me.picSwitchAnalog4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog4, "picSwitchAnalog4")
        Me.picSwitchAnalog4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog4.Font = Nothing
        Me.picSwitchAnalog4.ImageLocation = Nothing
        Me.picSwitchAnalog4.Name = "picSwitchAnalog4"
        Me.picSwitchAnalog4.TabStop = False
        Me.picSwitchAnalog5.AccessibleDescription = Nothing
        Me.picSwitchAnalog5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog5, "picSwitchAnalog5")
        Me.picSwitchAnalog5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog5.Font = Nothing
        Me.picSwitchAnalog5.ImageLocation = Nothing
        Me.picSwitchAnalog5.Name = "picSwitchAnalog5"
        Me.picSwitchAnalog5.TabStop = False
        Me.picSwitchAnalog1.AccessibleDescription = Nothing
        Me.picSwitchAnalog1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog1, "picSwitchAnalog1")
        Me.picSwitchAnalog1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog1.Font = Nothing
        Me.picSwitchAnalog1.ImageLocation = Nothing
        Me.picSwitchAnalog1.Name = "picSwitchAnalog1"
        Me.picSwitchAnalog1.TabStop = False
        Me.LabelDIP4.AccessibleDescription = Nothing
        Me.LabelDIP4.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP4, "LabelDIP4")
        Me.LabelDIP4.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP4.ForeColor = System.Drawing.Color.White
        Me.LabelDIP4.Name = "LabelDIP4"
        Me.picSwitchAnalog2.AccessibleDescription = Nothing
        Me.picSwitchAnalog2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog2, "picSwitchAnalog2")
        Me.picSwitchAnalog2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog2.Font = Nothing
        Me.picSwitchAnalog2.ImageLocation = Nothing
        Me.picSwitchAnalog2.Name = "picSwitchAnalog2"
        Me.picSwitchAnalog2.TabStop = False
        Me.LabelDIP3.AccessibleDescription = Nothing
        Me.LabelDIP3.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP3, "LabelDIP3")
        Me.LabelDIP3.BackColor = System.Drawing.Color.Transparent
        Me.LabelDIP3.ForeColor = System.Drawing.Color.White
        Me.LabelDIP3.Name = "LabelDIP3"
        Me.picSwitchAnalog3.AccessibleDescription = Nothing
        Me.picSwitchAnalog3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalog3, "picSwitchAnalog3")
        Me.picSwitchAnalog3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalog3.Font = Nothing
        Me.picSwitchAnalog3.ImageLocation = Nothing
        Me.picSwitchAnalog3.Name = "picSwitchAnalog3"
        Me.picSwitchAnalog3.TabStop = False
        Me.LabelDIP5.AccessibleDescription = Nothing
        Me.LabelDIP5.AccessibleName = Nothing
        resources.ApplyResources(Me.LabelDIP5, "LabelDIP5")
        Me.LabelDIP5.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
