Partial Class Procedura_guidata
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Procedura_guidata))
        '
        'ComboBoxDelay
        '
        Me.ComboBoxDelay.Name = "ComboBoxDelay"
        '
        'Label119
        '
        Me.Label119.AccessibleDescription = Nothing
        Me.Label119.AccessibleName = Nothing
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.ForeColor = System.Drawing.Color.White
        Me.Label119.Name = "Label119"
        '
        'Label89
        '
        Me.Label89.AccessibleDescription = Nothing
        Me.Label89.AccessibleName = Nothing
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Name = "Label89"
        '
        'ComboBoxNewParity
        '
        Me.ComboBoxNewParity.AccessibleDescription = Nothing
        Me.ComboBoxNewParity.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewParity, "ComboBoxNewParity")
        Me.ComboBoxNewParity.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewParity.BackgroundImage = Nothing
        Me.ComboBoxNewParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewParity.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewParity.FormattingEnabled = True
        Me.ComboBoxNewParity.Items.AddRange(New Object() {resources.GetString("ComboBoxNewParity.Items"), resources.GetString("ComboBoxNewParity.Items1"), resources.GetString("ComboBoxNewParity.Items2")})
        Me.ComboBoxNewParity.Name = "ComboBoxNewParity"
        '
        'NumericUpDownModbusNewAddr
        '
        Me.NumericUpDownModbusNewAddr.AccessibleDescription = Nothing
        Me.NumericUpDownModbusNewAddr.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDownModbusNewAddr, "NumericUpDownModbusNewAddr")
        Me.NumericUpDownModbusNewAddr.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NumericUpDownModbusNewAddr.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownModbusNewAddr.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownModbusNewAddr.Name = "NumericUpDownModbusNewAddr"
        Me.NumericUpDownModbusNewAddr.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label139
        '
        Me.Label139.AccessibleDescription = Nothing
        Me.Label139.AccessibleName = Nothing
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Name = "Label139"
        '
        'Label138
        '
        Me.Label138.AccessibleDescription = Nothing
        Me.Label138.AccessibleName = Nothing
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Name = "Label138"
        '
        'ComboBoxNewBaud
        '
        Me.ComboBoxNewBaud.AccessibleDescription = Nothing
        Me.ComboBoxNewBaud.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxNewBaud, "ComboBoxNewBaud")
        Me.ComboBoxNewBaud.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ComboBoxNewBaud.BackgroundImage = Nothing
        Me.ComboBoxNewBaud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNewBaud.ForeColor = System.Drawing.Color.Black
        Me.ComboBoxNewBaud.FormattingEnabled = True
        Me.ComboBoxNewBaud.Items.AddRange(New Object() {resources.GetString("ComboBoxNewBaud.Items"), resources.GetString("ComboBoxNewBaud.Items1"), resources.GetString("ComboBoxNewBaud.Items2"), resources.GetString("ComboBoxNewBaud.Items3"), resources.GetString("ComboBoxNewBaud.Items4"), resources.GetString("ComboBoxNewBaud.Items5"), resources.GetString("ComboBoxNewBaud.Items6"), resources.GetString("ComboBoxNewBaud.Items7")})
        Me.ComboBoxNewBaud.Name = "ComboBoxNewBaud"
        '
        'Label133
        '
        Me.Label133.AccessibleDescription = Nothing
        Me.Label133.AccessibleName = Nothing
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.ForeColor = System.Drawing.Color.White
        Me.Label133.Name = "Label133"
        '
        'TabPage5
        '
        Me.TabPage5.AccessibleDescription = Nothing
        Me.TabPage5.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackColor = System.Drawing.Color.Blue
        Me.TabPage5.BackgroundImage = Nothing
        Me.TabPage5.Controls.Add(Me.gbFiltraggioIng4)
        Me.TabPage5.Controls.Add(Me.gbFiltraggioIng3)
        Me.TabPage5.Controls.Add(Me.gbFiltraggioIng2)
        Me.TabPage5.Controls.Add(Me.gbFiltraggioIng1)
        Me.TabPage5.Controls.Add(Me.Label88)
        Me.TabPage5.Font = Nothing
        Me.TabPage5.Name = "TabPage5"
        '
        'gbFiltraggioIng4
        '
        Me.gbFiltraggioIng4.AccessibleDescription = Nothing
        Me.gbFiltraggioIng4.AccessibleName = Nothing
        resources.ApplyResources(Me.gbFiltraggioIng4, "gbFiltraggioIng4")
        Me.gbFiltraggioIng4.BackgroundImage = Nothing
        Me.gbFiltraggioIng4.Controls.Add(Me.trbarLivelloFiltro4)
        Me.gbFiltraggioIng4.Controls.Add(Me.TextboxLivello4)
        Me.gbFiltraggioIng4.Controls.Add(Me.Label91)
        Me.gbFiltraggioIng4.Font = Nothing
        Me.gbFiltraggioIng4.ForeColor = System.Drawing.Color.White
        Me.gbFiltraggioIng4.Name = "gbFiltraggioIng4"
        Me.gbFiltraggioIng4.TabStop = False
        '
        'trbarLivelloFiltro4
        '
        Me.trbarLivelloFiltro4.AccessibleDescription = Nothing
        Me.trbarLivelloFiltro4.AccessibleName = Nothing
        resources.ApplyResources(Me.trbarLivelloFiltro4, "trbarLivelloFiltro4")
        Me.trbarLivelloFiltro4.BackColor = System.Drawing.Color.LightSkyBlue
        Me.trbarLivelloFiltro4.BackgroundImage = Nothing
        Me.trbarLivelloFiltro4.Font = Nothing
        Me.trbarLivelloFiltro4.Maximum = 6
        Me.trbarLivelloFiltro4.Name = "trbarLivelloFiltro4"
        '
        'TextboxLivello4
        '
        Me.TextboxLivello4.AccessibleDescription = Nothing
        Me.TextboxLivello4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextboxLivello4, "TextboxLivello4")
        Me.TextboxLivello4.BackgroundImage = Nothing
        Me.TextboxLivello4.Name = "TextboxLivello4"
        '
        'Label91
        '
        Me.Label91.AccessibleDescription = Nothing
        Me.Label91.AccessibleName = Nothing
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Name = "Label91"
        '
        'gbFiltraggioIng3
        '
        Me.gbFiltraggioIng3.AccessibleDescription = Nothing
        Me.gbFiltraggioIng3.AccessibleName = Nothing
        resources.ApplyResources(Me.gbFiltraggioIng3, "gbFiltraggioIng3")
        Me.gbFiltraggioIng3.BackgroundImage = Nothing
        Me.gbFiltraggioIng3.Controls.Add(Me.trbarLivelloFiltro3)
        Me.gbFiltraggioIng3.Controls.Add(Me.TextboxLivello3)
        Me.gbFiltraggioIng3.Controls.Add(Me.Label90)
        Me.gbFiltraggioIng3.Font = Nothing
        Me.gbFiltraggioIng3.ForeColor = System.Drawing.Color.White
        Me.gbFiltraggioIng3.Name = "gbFiltraggioIng3"
        Me.gbFiltraggioIng3.TabStop = False
        '
        'trbarLivelloFiltro3
        '
        Me.trbarLivelloFiltro3.AccessibleDescription = Nothing
        Me.trbarLivelloFiltro3.AccessibleName = Nothing
        resources.ApplyResources(Me.trbarLivelloFiltro3, "trbarLivelloFiltro3")
        Me.trbarLivelloFiltro3.BackColor = System.Drawing.Color.LightSkyBlue
        Me.trbarLivelloFiltro3.BackgroundImage = Nothing
        Me.trbarLivelloFiltro3.Font = Nothing
        Me.trbarLivelloFiltro3.Maximum = 6
        Me.trbarLivelloFiltro3.Name = "trbarLivelloFiltro3"
        '
        'TextboxLivello3
        '
        Me.TextboxLivello3.AccessibleDescription = Nothing
        Me.TextboxLivello3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextboxLivello3, "TextboxLivello3")
        Me.TextboxLivello3.BackgroundImage = Nothing
        Me.TextboxLivello3.Name = "TextboxLivello3"
        '
        'Label90
        '
        Me.Label90.AccessibleDescription = Nothing
        Me.Label90.AccessibleName = Nothing
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Name = "Label90"
        '
        'gbFiltraggioIng2
        '
        Me.gbFiltraggioIng2.AccessibleDescription = Nothing
        Me.gbFiltraggioIng2.AccessibleName = Nothing
        resources.ApplyResources(Me.gbFiltraggioIng2, "gbFiltraggioIng2")
        Me.gbFiltraggioIng2.BackgroundImage = Nothing
        Me.gbFiltraggioIng2.Controls.Add(Me.trbarLivelloFiltro2)
        Me.gbFiltraggioIng2.Controls.Add(Me.TextboxLivello2)
        Me.gbFiltraggioIng2.Controls.Add(Me.Label86)
        Me.gbFiltraggioIng2.Font = Nothing
        Me.gbFiltraggioIng2.ForeColor = System.Drawing.Color.White
        Me.gbFiltraggioIng2.Name = "gbFiltraggioIng2"
        Me.gbFiltraggioIng2.TabStop = False
        '
        'trbarLivelloFiltro2
        '
        Me.trbarLivelloFiltro2.AccessibleDescription = Nothing
        Me.trbarLivelloFiltro2.AccessibleName = Nothing
        resources.ApplyResources(Me.trbarLivelloFiltro2, "trbarLivelloFiltro2")
        Me.trbarLivelloFiltro2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.trbarLivelloFiltro2.BackgroundImage = Nothing
        Me.trbarLivelloFiltro2.Font = Nothing
        Me.trbarLivelloFiltro2.Maximum = 6
        Me.trbarLivelloFiltro2.Name = "trbarLivelloFiltro2"
        '
        'TextboxLivello2
        '
        Me.TextboxLivello2.AccessibleDescription = Nothing
        Me.TextboxLivello2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextboxLivello2, "TextboxLivello2")
        Me.TextboxLivello2.BackgroundImage = Nothing
        Me.TextboxLivello2.Name = "TextboxLivello2"
        '
        'Label86
        '
        Me.Label86.AccessibleDescription = Nothing
        Me.Label86.AccessibleName = Nothing
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Name = "Label86"
        '
        'gbFiltraggioIng1
        '
        Me.gbFiltraggioIng1.AccessibleDescription = Nothing
        Me.gbFiltraggioIng1.AccessibleName = Nothing
        resources.ApplyResources(Me.gbFiltraggioIng1, "gbFiltraggioIng1")
        Me.gbFiltraggioIng1.BackgroundImage = Nothing
        Me.gbFiltraggioIng1.Controls.Add(Me.trbarLivelloFiltro1)
        Me.gbFiltraggioIng1.Controls.Add(Me.TextboxLivello1)
        Me.gbFiltraggioIng1.Controls.Add(Me.Label87)
        Me.gbFiltraggioIng1.Font = Nothing
        Me.gbFiltraggioIng1.ForeColor = System.Drawing.Color.White
        Me.gbFiltraggioIng1.Name = "gbFiltraggioIng1"
        Me.gbFiltraggioIng1.TabStop = False
        '
        'trbarLivelloFiltro1
        '
        Me.trbarLivelloFiltro1.AccessibleDescription = Nothing
        Me.trbarLivelloFiltro1.AccessibleName = Nothing
        resources.ApplyResources(Me.trbarLivelloFiltro1, "trbarLivelloFiltro1")
        Me.trbarLivelloFiltro1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.trbarLivelloFiltro1.BackgroundImage = Nothing
        Me.trbarLivelloFiltro1.Font = Nothing
        Me.trbarLivelloFiltro1.Maximum = 6
        Me.trbarLivelloFiltro1.Name = "trbarLivelloFiltro1"
        '
        'TextboxLivello1
        '
        Me.TextboxLivello1.AccessibleDescription = Nothing
        Me.TextboxLivello1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextboxLivello1, "TextboxLivello1")
        Me.TextboxLivello1.BackgroundImage = Nothing
        Me.TextboxLivello1.Name = "TextboxLivello1"
        '
        'Label87
        '
        Me.Label87.AccessibleDescription = Nothing
        Me.Label87.AccessibleName = Nothing
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Name = "Label87"
        '
        'Label88
        '
        Me.Label88.AccessibleDescription = Nothing
        Me.Label88.AccessibleName = Nothing
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Name = "Label88"
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = Nothing
        Me.TabPage6.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackColor = System.Drawing.Color.Blue
        Me.TabPage6.BackgroundImage = Nothing
        Me.TabPage6.Font = Nothing
        Me.TabPage6.Name = "TabPage6"
        '
        'TabPage8
        '
        Me.TabPage8.AccessibleDescription = Nothing
        Me.TabPage8.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.BackColor = System.Drawing.Color.Blue
        Me.TabPage8.BackgroundImage = Nothing
        Me.TabPage8.Font = Nothing
        Me.TabPage8.Name = "TabPage8"
        '
        'TabPage9
        '
        Me.TabPage9.AccessibleDescription = Nothing
        Me.TabPage9.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.BackColor = System.Drawing.Color.Blue
        Me.TabPage9.BackgroundImage = Nothing
        Me.TabPage9.Font = Nothing
        Me.TabPage9.Name = "TabPage9"
        '
        'TabPage10
        '
        Me.TabPage10.AccessibleDescription = Nothing
        Me.TabPage10.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.BackColor = System.Drawing.Color.Blue
        Me.TabPage10.BackgroundImage = Nothing
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox3)
        Me.TabPage10.Controls.Add(Me.DratefenGroupBox4)
        Me.TabPage10.Controls.Add(Me.btn_sendClone)
        Me.TabPage10.Controls.Add(Me.Label169)
        Me.TabPage10.Controls.Add(Me.Label170)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label176)
        Me.TabPage10.Controls.Add(Me.Label177)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.pBarMult)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Controls.Add(Me.Label180)
        Me.TabPage10.Controls.Add(Me.Label181)
        Me.TabPage10.Controls.Add(Me.numAddrSendMult)
        Me.TabPage10.Font = Nothing
        Me.TabPage10.Name = "TabPage10"
        '
        'DratefenGroupBox3
        '
        Me.DratefenGroupBox3.AccessibleDescription = Nothing
        Me.DratefenGroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox3, "DratefenGroupBox3")
        Me.DratefenGroupBox3.BackgroundImage = Nothing
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi4)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi5)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi1)
        Me.DratefenGroupBox3.Controls.Add(Me.Label118)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi2)
        Me.DratefenGroupBox3.Controls.Add(Me.Label120)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi3)
        Me.DratefenGroupBox3.Controls.Add(Me.Label121)
        Me.DratefenGroupBox3.Controls.Add(Me.Label122)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi6)
        Me.DratefenGroupBox3.Controls.Add(Me.Label126)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi7)
        Me.DratefenGroupBox3.Controls.Add(Me.Label127)
        Me.DratefenGroupBox3.Controls.Add(Me.Label128)
        Me.DratefenGroupBox3.Controls.Add(Me.Label129)
        Me.DratefenGroupBox3.Controls.Add(Me.picSwitchAnalogSuccessivi8)
        Me.DratefenGroupBox3.Font = Nothing
        Me.DratefenGroupBox3.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox3.Name = "DratefenGroupBox3"
        Me.DratefenGroupBox3.TabStop = False
        '
        'picSwitchAnalogSuccessivi4
        '
        Me.picSwitchAnalogSuccessivi4.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi4.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi4, "picSwitchAnalogSuccessivi4")
        Me.picSwitchAnalogSuccessivi4.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi4.Font = Nothing
        Me.picSwitchAnalogSuccessivi4.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi4.Name = "picSwitchAnalogSuccessivi4"
        Me.picSwitchAnalogSuccessivi4.TabStop = False
        '
        'picSwitchAnalogSuccessivi5
        '
        Me.picSwitchAnalogSuccessivi5.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi5.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi5, "picSwitchAnalogSuccessivi5")
        Me.picSwitchAnalogSuccessivi5.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi5.Font = Nothing
        Me.picSwitchAnalogSuccessivi5.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi5.Name = "picSwitchAnalogSuccessivi5"
        Me.picSwitchAnalogSuccessivi5.TabStop = False
        '
        'picSwitchAnalogSuccessivi1
        '
        Me.picSwitchAnalogSuccessivi1.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi1.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi1, "picSwitchAnalogSuccessivi1")
        Me.picSwitchAnalogSuccessivi1.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi1.Font = Nothing
        Me.picSwitchAnalogSuccessivi1.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi1.Name = "picSwitchAnalogSuccessivi1"
        Me.picSwitchAnalogSuccessivi1.TabStop = False
        '
        'Label118
        '
        Me.Label118.AccessibleDescription = Nothing
        Me.Label118.AccessibleName = Nothing
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.ForeColor = System.Drawing.Color.White
        Me.Label118.Name = "Label118"
        '
        'picSwitchAnalogSuccessivi2
        '
        Me.picSwitchAnalogSuccessivi2.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi2.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi2, "picSwitchAnalogSuccessivi2")
        Me.picSwitchAnalogSuccessivi2.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi2.Font = Nothing
        Me.picSwitchAnalogSuccessivi2.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi2.Name = "picSwitchAnalogSuccessivi2"
        Me.picSwitchAnalogSuccessivi2.TabStop = False
        '
        'Label120
        '
        Me.Label120.AccessibleDescription = Nothing
        Me.Label120.AccessibleName = Nothing
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Name = "Label120"
        '
        'picSwitchAnalogSuccessivi3
        '
        Me.picSwitchAnalogSuccessivi3.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi3.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi3, "picSwitchAnalogSuccessivi3")
        Me.picSwitchAnalogSuccessivi3.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi3.Font = Nothing
        Me.picSwitchAnalogSuccessivi3.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi3.Name = "picSwitchAnalogSuccessivi3"
        Me.picSwitchAnalogSuccessivi3.TabStop = False
        '
        'Label121
        '
        Me.Label121.AccessibleDescription = Nothing
        Me.Label121.AccessibleName = Nothing
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.BackColor = System.Drawing.Color.Transparent
        Me.Label121.ForeColor = System.Drawing.Color.White
        Me.Label121.Name = "Label121"
        '
        'Label122
        '
        Me.Label122.AccessibleDescription = Nothing
        Me.Label122.AccessibleName = Nothing
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.ForeColor = System.Drawing.Color.White
        Me.Label122.Name = "Label122"
        '
        'picSwitchAnalogSuccessivi6
        '
        Me.picSwitchAnalogSuccessivi6.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi6.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi6, "picSwitchAnalogSuccessivi6")
        Me.picSwitchAnalogSuccessivi6.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi6.Font = Nothing
        Me.picSwitchAnalogSuccessivi6.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi6.Name = "picSwitchAnalogSuccessivi6"
        Me.picSwitchAnalogSuccessivi6.TabStop = False
        '
        'Label126
        '
        Me.Label126.AccessibleDescription = Nothing
        Me.Label126.AccessibleName = Nothing
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.ForeColor = System.Drawing.Color.White
        Me.Label126.Name = "Label126"
        '
        'picSwitchAnalogSuccessivi7
        '
        Me.picSwitchAnalogSuccessivi7.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi7.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi7, "picSwitchAnalogSuccessivi7")
        Me.picSwitchAnalogSuccessivi7.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi7.Font = Nothing
        Me.picSwitchAnalogSuccessivi7.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi7.Name = "picSwitchAnalogSuccessivi7"
        Me.picSwitchAnalogSuccessivi7.TabStop = False
        '
        'Label127
        '
        Me.Label127.AccessibleDescription = Nothing
        Me.Label127.AccessibleName = Nothing
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.BackColor = System.Drawing.Color.Transparent
        Me.Label127.ForeColor = System.Drawing.Color.White
        Me.Label127.Name = "Label127"
        '
        'Label128
        '
        Me.Label128.AccessibleDescription = Nothing
        Me.Label128.AccessibleName = Nothing
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.BackColor = System.Drawing.Color.Transparent
        Me.Label128.ForeColor = System.Drawing.Color.White
        Me.Label128.Name = "Label128"
        '
        'Label129
        '
        Me.Label129.AccessibleDescription = Nothing
        Me.Label129.AccessibleName = Nothing
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.ForeColor = System.Drawing.Color.White
        Me.Label129.Name = "Label129"
        '
        'picSwitchAnalogSuccessivi8
        '
        Me.picSwitchAnalogSuccessivi8.AccessibleDescription = Nothing
        Me.picSwitchAnalogSuccessivi8.AccessibleName = Nothing
        resources.ApplyResources(Me.picSwitchAnalogSuccessivi8, "picSwitchAnalogSuccessivi8")
        Me.picSwitchAnalogSuccessivi8.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.picSwitchAnalogSuccessivi8.Font = Nothing
        Me.picSwitchAnalogSuccessivi8.ImageLocation = Nothing
        Me.picSwitchAnalogSuccessivi8.Name = "picSwitchAnalogSuccessivi8"
        Me.picSwitchAnalogSuccessivi8.TabStop = False
        '
        'DratefenGroupBox4
        '
        Me.DratefenGroupBox4.AccessibleDescription = Nothing
        Me.DratefenGroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.DratefenGroupBox4, "DratefenGroupBox4")
        Me.DratefenGroupBox4.BackgroundImage = Nothing
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox15)
        Me.DratefenGroupBox4.Controls.Add(Me.Label132)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox16)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox17)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox18)
        Me.DratefenGroupBox4.Controls.Add(Me.Label134)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox19)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox20)
        Me.DratefenGroupBox4.Controls.Add(Me.Label135)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox21)
        Me.DratefenGroupBox4.Controls.Add(Me.Label140)
        Me.DratefenGroupBox4.Controls.Add(Me.Label141)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox23)
        Me.DratefenGroupBox4.Controls.Add(Me.Label142)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox24)
        Me.DratefenGroupBox4.Controls.Add(Me.Label143)
        Me.DratefenGroupBox4.Controls.Add(Me.Label144)
        Me.DratefenGroupBox4.Controls.Add(Me.Label145)
        Me.DratefenGroupBox4.Controls.Add(Me.Label146)
        Me.DratefenGroupBox4.Controls.Add(Me.PictureBox22)
        Me.DratefenGroupBox4.Font = Nothing
        Me.DratefenGroupBox4.ForeColor = System.Drawing.Color.White
        Me.DratefenGroupBox4.Name = "DratefenGroupBox4"
        Me.DratefenGroupBox4.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.AccessibleDescription = Nothing
        Me.PictureBox15.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox15.Font = Nothing
        Me.PictureBox15.ImageLocation = Nothing
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label132
        '
        Me.Label132.AccessibleDescription = Nothing
        Me.Label132.AccessibleName = Nothing
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.ForeColor = System.Drawing.Color.White
        Me.Label132.Name = "Label132"
        '
        'PictureBox16
        '
        Me.PictureBox16.AccessibleDescription = Nothing
        Me.PictureBox16.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox16.Font = Nothing
        Me.PictureBox16.ImageLocation = Nothing
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.AccessibleDescription = Nothing
        Me.PictureBox17.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox17.Font = Nothing
        Me.PictureBox17.ImageLocation = Nothing
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.AccessibleDescription = Nothing
        Me.PictureBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox18.Font = Nothing
        Me.PictureBox18.ImageLocation = Nothing
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'Label134
        '
        Me.Label134.AccessibleDescription = Nothing
        Me.Label134.AccessibleName = Nothing
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.BackColor = System.Drawing.Color.Transparent
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Name = "Label134"
        '
        'PictureBox19
        '
        Me.PictureBox19.AccessibleDescription = Nothing
        Me.PictureBox19.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox19.Font = Nothing
        Me.PictureBox19.ImageLocation = Nothing
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox20
        '
        Me.PictureBox20.AccessibleDescription = Nothing
        Me.PictureBox20.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox20.Font = Nothing
        Me.PictureBox20.ImageLocation = Nothing
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'Label135
        '
        Me.Label135.AccessibleDescription = Nothing
        Me.Label135.AccessibleName = Nothing
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.ForeColor = System.Drawing.Color.White
        Me.Label135.Name = "Label135"
        '
        'PictureBox21
        '
        Me.PictureBox21.AccessibleDescription = Nothing
        Me.PictureBox21.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox21.Font = Nothing
        Me.PictureBox21.ImageLocation = Nothing
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'Label140
        '
        Me.Label140.AccessibleDescription = Nothing
        Me.Label140.AccessibleName = Nothing
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.BackColor = System.Drawing.Color.Transparent
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Name = "Label140"
        '
        'Label141
        '
        Me.Label141.AccessibleDescription = Nothing
        Me.Label141.AccessibleName = Nothing
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.BackColor = System.Drawing.Color.Transparent
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Name = "Label141"
        '
        'PictureBox23
        '
        Me.PictureBox23.AccessibleDescription = Nothing
        Me.PictureBox23.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox23.Font = Nothing
        Me.PictureBox23.ImageLocation = Nothing
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'Label142
        '
        Me.Label142.AccessibleDescription = Nothing
        Me.Label142.AccessibleName = Nothing
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.BackColor = System.Drawing.Color.Transparent
        Me.Label142.ForeColor = System.Drawing.Color.White
        Me.Label142.Name = "Label142"
        '
        'PictureBox24
        '
        Me.PictureBox24.AccessibleDescription = Nothing
        Me.PictureBox24.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox24.Font = Nothing
        Me.PictureBox24.ImageLocation = Nothing
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'Label143
        '
        Me.Label143.AccessibleDescription = Nothing
        Me.Label143.AccessibleName = Nothing
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.ForeColor = System.Drawing.Color.White
        Me.Label143.Name = "Label143"
        '
        'Label144
        '
        Me.Label144.AccessibleDescription = Nothing
        Me.Label144.AccessibleName = Nothing
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Name = "Label144"
        '
        'Label145
        '
        Me.Label145.AccessibleDescription = Nothing
        Me.Label145.AccessibleName = Nothing
        resources.ApplyResources(Me.Label145, "Label145")
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Name = "Label145"
        '
        'Label146
        '
        Me.Label146.AccessibleDescription = Nothing
        Me.Label146.AccessibleName = Nothing
        resources.ApplyResources(Me.Label146, "Label146")
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.ForeColor = System.Drawing.Color.White
        Me.Label146.Name = "Label146"
        '
        'PictureBox22
        '
        Me.PictureBox22.AccessibleDescription = Nothing
        Me.PictureBox22.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.BackgroundImage = My.Resources.Resources.dip_generic_off
        Me.PictureBox22.Font = Nothing
        Me.PictureBox22.ImageLocation = Nothing
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'btn_sendClone
        '
        Me.btn_sendClone.AccessibleDescription = Nothing
        Me.btn_sendClone.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_sendClone, "btn_sendClone")
        Me.btn_sendClone.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn_sendClone.BackgroundImage = Nothing
        Me.btn_sendClone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_sendClone.Font = Nothing
        Me.btn_sendClone.Image = My.Resources.Resources.invia_a_Z_trasp
        Me.btn_sendClone.Name = "btn_sendClone"
        Me.btn_sendClone.UseVisualStyleBackColor = False
        '
        'Label169
        '
        Me.Label169.AccessibleDescription = Nothing
        Me.Label169.AccessibleName = Nothing
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.ForeColor = System.Drawing.Color.White
        Me.Label169.Name = "Label169"
        '
        'Label170
        '
        Me.Label170.AccessibleDescription = Nothing
        Me.Label170.AccessibleName = Nothing
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Name = "Label170"
        '
        'Label173
        '
        Me.Label173.AccessibleDescription = Nothing
        Me.Label173.AccessibleName = Nothing
        resources.ApplyResources(Me.Label173, "Label173")
        Me.Label173.ForeColor = System.Drawing.Color.White
        Me.Label173.Name = "Label173"
        '
        'Label175
        '
        Me.Label175.AccessibleDescription = Nothing
        Me.Label175.AccessibleName = Nothing
        resources.ApplyResources(Me.Label175, "Label175")
        Me.Label175.ForeColor = System.Drawing.Color.White
        Me.Label175.Name = "Label175"
        '
        'Label176
        '
        Me.Label176.AccessibleDescription = Nothing
        Me.Label176.AccessibleName = Nothing
        resources.ApplyResources(Me.Label176, "Label176")
        Me.Label176.ForeColor = System.Drawing.Color.White
        Me.Label176.Name = "Label176"
        '
        'Label177
        '
        Me.Label177.AccessibleDescription = Nothing
        Me.Label177.AccessibleName = Nothing
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.ForeColor = System.Drawing.Color.White
        Me.Label177.Name = "Label177"
        '
        'Label178
        '
        Me.Label178.AccessibleDescription = Nothing
        Me.Label178.AccessibleName = Nothing
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Name = "Label178"
        '
        'pBarMult
        '
        Me.pBarMult.AccessibleDescription = Nothing
        Me.pBarMult.AccessibleName = Nothing
        resources.ApplyResources(Me.pBarMult, "pBarMult")
        Me.pBarMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.pBarMult.BackgroundImage = Nothing
        Me.pBarMult.Font = Nothing
        Me.pBarMult.Name = "pBarMult"
        Me.pBarMult.Value = 35
        '
        'Label179
        '
        Me.Label179.AccessibleDescription = Nothing
        Me.Label179.AccessibleName = Nothing
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.ForeColor = System.Drawing.Color.White
        Me.Label179.Name = "Label179"
        '
        'Label180
        '
        Me.Label180.AccessibleDescription = Nothing
        Me.Label180.AccessibleName = Nothing
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Name = "Label180"
        '
        'Label181
        '
        Me.Label181.AccessibleDescription = Nothing
        Me.Label181.AccessibleName = Nothing
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Name = "Label181"
        '
        'numAddrSendMult
        '
        Me.numAddrSendMult.AccessibleDescription = Nothing
        Me.numAddrSendMult.AccessibleName = Nothing
        resources.ApplyResources(Me.numAddrSendMult, "numAddrSendMult")
        Me.numAddrSendMult.BackColor = System.Drawing.Color.LightSkyBlue
        Me.numAddrSendMult.ForeColor = System.Drawing.Color.Black
        Me.numAddrSendMult.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.numAddrSendMult.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numAddrSendMult.Name = "numAddrSendMult"
        Me.numAddrSendMult.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'TabPage13
        '
        Me.TabPage13.AccessibleDescription = Nothing
        Me.TabPage13.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage13, "TabPage13")
        Me.TabPage13.BackColor = System.Drawing.Color.LightCyan
        Me.TabPage13.BackgroundImage = Nothing
        Me.TabPage13.Controls.Add(Me.TextBox5)
        Me.TabPage13.Controls.Add(Me.Label17)
        Me.TabPage13.Controls.Add(Me.TextBox6)
        Me.TabPage13.Controls.Add(Me.Label18)
        Me.TabPage13.Controls.Add(Me.Label19)
        Me.TabPage13.Controls.Add(Me.Button3)
        Me.TabPage13.Controls.Add(Me.Button4)
        Me.TabPage13.Controls.Add(Me.Button5)
        Me.TabPage13.Controls.Add(Me.TextBox7)
        Me.TabPage13.Controls.Add(Me.Button6)
        Me.TabPage13.Controls.Add(Me.Button7)
        Me.TabPage13.Controls.Add(Me.NumericUpDown5)
        Me.TabPage13.Controls.Add(Me.Label20)
        Me.TabPage13.Controls.Add(Me.Label21)
        Me.TabPage13.Controls.Add(Me.ComboBox13)
        Me.TabPage13.Controls.Add(Me.Label22)
        Me.TabPage13.Controls.Add(Me.ComboBox14)
        Me.TabPage13.Controls.Add(Me.ComboBox15)
        Me.TabPage13.Controls.Add(Me.Label23)
        Me.TabPage13.Font = Nothing
        Me.TabPage13.Name = "TabPage13"
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = Nothing
        Me.TextBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.BackgroundImage = Nothing
        Me.TextBox5.Font = Nothing
        Me.TextBox5.Name = "TextBox5"
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        '
        'TextBox6
        '
        Me.TextBox6.AccessibleDescription = Nothing
        Me.TextBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.BackgroundImage = Nothing
        Me.TextBox6.Font = Nothing
        Me.TextBox6.Name = "TextBox6"
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Font = Nothing
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Font = Nothing
        Me.Label19.Name = "Label19"
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AccessibleDescription = Nothing
        Me.Button4.AccessibleName = Nothing
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.BackgroundImage = Nothing
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AccessibleDescription = Nothing
        Me.Button5.AccessibleName = Nothing
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.BackgroundImage = Nothing
        Me.Button5.Font = Nothing
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.AccessibleDescription = Nothing
        Me.TextBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.BackgroundImage = Nothing
        Me.TextBox7.Font = Nothing
        Me.TextBox7.Name = "TextBox7"
        '
        'Button6
        '
        Me.Button6.AccessibleDescription = Nothing
        Me.Button6.AccessibleName = Nothing
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.BackgroundImage = Nothing
        Me.Button6.Font = Nothing
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.AccessibleDescription = Nothing
        Me.Button7.AccessibleName = Nothing
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.BackgroundImage = Nothing
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.AccessibleDescription = Nothing
        Me.NumericUpDown5.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5, "NumericUpDown5")
        Me.NumericUpDown5.Font = Nothing
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {252, 0, 0, 0})
        Me.NumericUpDown5.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label21
        '
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox13
        '
        Me.ComboBox13.AccessibleDescription = Nothing
        Me.ComboBox13.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox13, "ComboBox13")
        Me.ComboBox13.BackgroundImage = Nothing
        Me.ComboBox13.Font = Nothing
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {resources.GetString("ComboBox13.Items"), resources.GetString("ComboBox13.Items1"), resources.GetString("ComboBox13.Items2")})
        Me.ComboBox13.Name = "ComboBox13"
        '
        'Label22
        '
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBox14
        '
        Me.ComboBox14.AccessibleDescription = Nothing
        Me.ComboBox14.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox14, "ComboBox14")
        Me.ComboBox14.BackgroundImage = Nothing
        Me.ComboBox14.Font = Nothing
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {resources.GetString("ComboBox14.Items"), resources.GetString("ComboBox14.Items1"), resources.GetString("ComboBox14.Items2"), resources.GetString("ComboBox14.Items3"), resources.GetString("ComboBox14.Items4"), resources.GetString("ComboBox14.Items5"), resources.GetString("ComboBox14.Items6"), resources.GetString("ComboBox14.Items7"), resources.GetString("ComboBox14.Items8")})
        Me.ComboBox14.Name = "ComboBox14"
        '
        'ComboBox15
        '
        Me.ComboBox15.AccessibleDescription = Nothing
        Me.ComboBox15.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox15, "ComboBox15")
        Me.ComboBox15.BackgroundImage = Nothing
        Me.ComboBox15.Font = Nothing
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Name = "ComboBox15"
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TabPage14
        '
        Me.TabPage14.AccessibleDescription = Nothing
        Me.TabPage14.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage14, "TabPage14")
        Me.TabPage14.BackgroundImage = Nothing
        Me.TabPage14.Controls.Add(Me.Label24)
        Me.TabPage14.Controls.Add(Me.ComboBox16)
        Me.TabPage14.Controls.Add(Me.Label25)
        Me.TabPage14.Font = Nothing
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = Nothing
        Me.Label24.AccessibleName = Nothing
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ComboBox16
        '
        Me.ComboBox16.AccessibleDescription = Nothing
        Me.ComboBox16.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox16, "ComboBox16")
        Me.ComboBox16.BackgroundImage = Nothing
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {resources.GetString("ComboBox16.Items"), resources.GetString("ComboBox16.Items1"), resources.GetString("ComboBox16.Items2"), resources.GetString("ComboBox16.Items3"), resources.GetString("ComboBox16.Items4"), resources.GetString("ComboBox16.Items5"), resources.GetString("ComboBox16.Items6"), resources.GetString("ComboBox16.Items7"), resources.GetString("ComboBox16.Items8"), resources.GetString("ComboBox16.Items9"), resources.GetString("ComboBox16.Items10"), resources.GetString("ComboBox16.Items11"), resources.GetString("ComboBox16.Items12"), resources.GetString("ComboBox16.Items13")})
        Me.ComboBox16.Name = "ComboBox16"
        '
        'Label25
        '
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TabPage15
        '
        Me.TabPage15.AccessibleDescription = Nothing
        Me.TabPage15.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage15, "TabPage15")
        Me.TabPage15.BackgroundImage = Nothing
        Me.TabPage15.Controls.Add(Me.GroupBox17)
        Me.TabPage15.Controls.Add(Me.GroupBox18)
        Me.TabPage15.Controls.Add(Me.Label28)
        Me.TabPage15.Font = Nothing
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.AccessibleDescription = Nothing
        Me.GroupBox17.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.BackgroundImage = Nothing
        Me.GroupBox17.Controls.Add(Me.RichTextBox38)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox17.Controls.Add(Me.Label26)
        Me.GroupBox17.Controls.Add(Me.NumericUpDown7)
        Me.GroupBox17.Controls.Add(Me.PictureBox5)
        Me.GroupBox17.Font = Nothing
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'RichTextBox38
        '
        Me.RichTextBox38.AccessibleDescription = Nothing
        Me.RichTextBox38.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox38, "RichTextBox38")
        Me.RichTextBox38.BackgroundImage = Nothing
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox38.Name = "RichTextBox38"
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.AccessibleDescription = Nothing
        Me.NumericUpDown6.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown6, "NumericUpDown6")
        Me.NumericUpDown6.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown6.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown6.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        '
        'Label26
        '
        Me.Label26.AccessibleDescription = Nothing
        Me.Label26.AccessibleName = Nothing
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.AccessibleDescription = Nothing
        Me.NumericUpDown7.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown7, "NumericUpDown7")
        Me.NumericUpDown7.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        '
        'PictureBox5
        '
        Me.PictureBox5.AccessibleDescription = Nothing
        Me.PictureBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.BackgroundImage = Nothing
        Me.PictureBox5.Font = Nothing
        Me.PictureBox5.ImageLocation = Nothing
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.AccessibleDescription = Nothing
        Me.GroupBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.BackgroundImage = Nothing
        Me.GroupBox18.Controls.Add(Me.RichTextBox39)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown8)
        Me.GroupBox18.Controls.Add(Me.Label27)
        Me.GroupBox18.Controls.Add(Me.NumericUpDown9)
        Me.GroupBox18.Controls.Add(Me.PictureBox6)
        Me.GroupBox18.Font = Nothing
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'RichTextBox39
        '
        Me.RichTextBox39.AccessibleDescription = Nothing
        Me.RichTextBox39.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox39, "RichTextBox39")
        Me.RichTextBox39.BackgroundImage = Nothing
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox39.Name = "RichTextBox39"
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.AccessibleDescription = Nothing
        Me.NumericUpDown8.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown8, "NumericUpDown8")
        Me.NumericUpDown8.BackColor = System.Drawing.Color.Black
        Me.NumericUpDown8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.NumericUpDown8.ForeColor = System.Drawing.Color.Red
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NumericUpDown8.Minimum = New Decimal(New Integer() {19999999, 0, 0, -2147483648})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = Nothing
        Me.Label27.AccessibleName = Nothing
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.AccessibleDescription = Nothing
        Me.NumericUpDown9.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown9, "NumericUpDown9")
        Me.NumericUpDown9.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        '
        'PictureBox6
        '
        Me.PictureBox6.AccessibleDescription = Nothing
        Me.PictureBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.BackgroundImage = Nothing
        Me.PictureBox6.Font = Nothing
        Me.PictureBox6.ImageLocation = Nothing
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label28
        '
        Me.Label28.AccessibleDescription = Nothing
        Me.Label28.AccessibleName = Nothing
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TabPage16
        '
        Me.TabPage16.AccessibleDescription = Nothing
        Me.TabPage16.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage16, "TabPage16")
        Me.TabPage16.BackgroundImage = Nothing
        Me.TabPage16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage16.Controls.Add(Me.Label29)
        Me.TabPage16.Controls.Add(Me.GroupBox19)
        Me.TabPage16.Controls.Add(Me.Label30)
        Me.TabPage16.Font = Nothing
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.AccessibleDescription = Nothing
        Me.Label29.AccessibleName = Nothing
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'GroupBox19
        '
        Me.GroupBox19.AccessibleDescription = Nothing
        Me.GroupBox19.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.BackgroundImage = Nothing
        Me.GroupBox19.Controls.Add(Me.TextBox8)
        Me.GroupBox19.Controls.Add(Me.PictureBox7)
        Me.GroupBox19.Controls.Add(Me.RichTextBox40)
        Me.GroupBox19.Controls.Add(Me.RichTextBox41)
        Me.GroupBox19.Controls.Add(Me.NumericUpDown10)
        Me.GroupBox19.Font = Nothing
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'TextBox8
        '
        Me.TextBox8.AccessibleDescription = Nothing
        Me.TextBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.TextBox8.BackgroundImage = Nothing
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.ForeColor = System.Drawing.Color.Red
        Me.TextBox8.Name = "TextBox8"
        '
        'PictureBox7
        '
        Me.PictureBox7.AccessibleDescription = Nothing
        Me.PictureBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.BackgroundImage = Nothing
        Me.PictureBox7.Font = Nothing
        Me.PictureBox7.ImageLocation = Nothing
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'RichTextBox40
        '
        Me.RichTextBox40.AccessibleDescription = Nothing
        Me.RichTextBox40.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox40, "RichTextBox40")
        Me.RichTextBox40.BackgroundImage = Nothing
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox40.Name = "RichTextBox40"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.AccessibleDescription = Nothing
        Me.RichTextBox41.AccessibleName = Nothing
        resources.ApplyResources(Me.RichTextBox41, "RichTextBox41")
        Me.RichTextBox41.BackgroundImage = Nothing
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox41.Name = "RichTextBox41"
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.AccessibleDescription = Nothing
        Me.NumericUpDown10.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown10, "NumericUpDown10")
        Me.NumericUpDown10.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        '
        'Label30
        '
        Me.Label30.AccessibleDescription = Nothing
        Me.Label30.AccessibleName = Nothing
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'TabPage17
        '
        Me.TabPage17.AccessibleDescription = Nothing
        Me.TabPage17.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage17, "TabPage17")
        Me.TabPage17.BackgroundImage = Nothing
        Me.TabPage17.Controls.Add(Me.RichTextBox42)
        Me.TabPage17.Controls.Add(Me.RichTextBox43)

    End Sub

End Class
