Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPageDO As System.Windows.Forms.TabPage
    Friend WithEvents TabPageDI As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDOSlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxDO As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxDO0 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxDO8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO15 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxDI As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDISlot As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI0 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PanelDI1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelDI2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelDI3 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI4 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PanelDI5 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI6 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelDI7 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelDI10 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PanelDI11 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI15 As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PanelDI12 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI8 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PanelDI13 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PanelDI14 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents PanelDI9 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PanelDI16 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI20 As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PanelDI23 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI19 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PanelDI18 As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PanelDI17 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents PanelDI22 As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PanelDI21 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI26 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PanelDI24 As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents PanelDI28 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI29 As System.Windows.Forms.Panel
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents PanelDI30 As System.Windows.Forms.Panel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents PanelDI31 As System.Windows.Forms.Panel
    Friend WithEvents PanelDI27 As System.Windows.Forms.Panel
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents PanelDI25 As System.Windows.Forms.Panel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents BtnDO As System.Windows.Forms.Button
    Friend WithEvents BtnAutoDI As System.Windows.Forms.Button
    Friend WithEvents BtnManualDI As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBoxDO23 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO22 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO21 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO20 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO28 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO26 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO25 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO24 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO31 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO27 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO30 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxDO29 As System.Windows.Forms.CheckBox

    Private Sub InitializeComponent()
        Me.BtnExit = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPageDO = New System.Windows.Forms.TabPage
        Me.BtnDO = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.CheckBoxDO23 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO22 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO21 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO20 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO19 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO18 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO17 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO16 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO28 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO26 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO25 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO24 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO31 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO27 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO30 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO29 = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBoxDO0 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO7 = New System.Windows.Forms.CheckBox
        Me.TextBoxDO = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboBoxDOSlot = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.CheckBoxDO8 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO9 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO11 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO12 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO13 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO14 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDO15 = New System.Windows.Forms.CheckBox
        Me.TabPageDI = New System.Windows.Forms.TabPage
        Me.BtnAutoDI = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.PanelDI0 = New System.Windows.Forms.Panel
        Me.PanelDI1 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelDI2 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.PanelDI3 = New System.Windows.Forms.Panel
        Me.PanelDI4 = New System.Windows.Forms.Panel
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.PanelDI5 = New System.Windows.Forms.Panel
        Me.PanelDI6 = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.PanelDI7 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxDI = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxDISlot = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.PanelDI10 = New System.Windows.Forms.Panel
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.PanelDI11 = New System.Windows.Forms.Panel
        Me.PanelDI15 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.PanelDI12 = New System.Windows.Forms.Panel
        Me.PanelDI8 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.PanelDI13 = New System.Windows.Forms.Panel
        Me.Label18 = New System.Windows.Forms.Label
        Me.PanelDI14 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.PanelDI9 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.PanelDI16 = New System.Windows.Forms.Panel
        Me.PanelDI20 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.PanelDI23 = New System.Windows.Forms.Panel
        Me.PanelDI19 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.PanelDI18 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.PanelDI17 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.PanelDI22 = New System.Windows.Forms.Panel
        Me.Label28 = New System.Windows.Forms.Label
        Me.PanelDI21 = New System.Windows.Forms.Panel
        Me.PanelDI26 = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.PanelDI24 = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.PanelDI28 = New System.Windows.Forms.Panel
        Me.PanelDI29 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.PanelDI30 = New System.Windows.Forms.Panel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PanelDI31 = New System.Windows.Forms.Panel
        Me.PanelDI27 = New System.Windows.Forms.Panel
        Me.Label34 = New System.Windows.Forms.Label
        Me.PanelDI25 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.BtnManualDI = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(536, 384)
        Me.BtnExit.Text = "Exit"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPageDO)
        Me.TabControl1.Controls.Add(Me.TabPageDI)
        Me.TabControl1.Location = New System.Drawing.Point(16, 24)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(600, 352)
        '
        'TabPageDO
        '
        Me.TabPageDO.Controls.Add(Me.BtnDO)
        Me.TabPageDO.Controls.Add(Me.Panel3)
        Me.TabPageDO.Controls.Add(Me.Panel1)
        Me.TabPageDO.Controls.Add(Me.TextBoxDO)
        Me.TabPageDO.Controls.Add(Me.Label2)
        Me.TabPageDO.Controls.Add(Me.ComboBoxDOSlot)
        Me.TabPageDO.Controls.Add(Me.Label1)
        Me.TabPageDO.Controls.Add(Me.Panel2)
        Me.TabPageDO.Location = New System.Drawing.Point(4, 21)
        Me.TabPageDO.Size = New System.Drawing.Size(592, 327)
        Me.TabPageDO.Text = "Digtal Output"
        '
        'BtnDO
        '
        Me.BtnDO.Location = New System.Drawing.Point(216, 256)
        Me.BtnDO.Size = New System.Drawing.Size(152, 23)
        Me.BtnDO.Text = "Digtal Output"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CheckBoxDO23)
        Me.Panel3.Controls.Add(Me.CheckBoxDO22)
        Me.Panel3.Controls.Add(Me.CheckBoxDO21)
        Me.Panel3.Controls.Add(Me.CheckBoxDO20)
        Me.Panel3.Controls.Add(Me.CheckBoxDO19)
        Me.Panel3.Controls.Add(Me.CheckBoxDO18)
        Me.Panel3.Controls.Add(Me.CheckBoxDO17)
        Me.Panel3.Controls.Add(Me.CheckBoxDO16)
        Me.Panel3.Controls.Add(Me.CheckBoxDO28)
        Me.Panel3.Controls.Add(Me.CheckBoxDO26)
        Me.Panel3.Controls.Add(Me.CheckBoxDO25)
        Me.Panel3.Controls.Add(Me.CheckBoxDO24)
        Me.Panel3.Controls.Add(Me.CheckBoxDO31)
        Me.Panel3.Controls.Add(Me.CheckBoxDO27)
        Me.Panel3.Controls.Add(Me.CheckBoxDO30)
        Me.Panel3.Controls.Add(Me.CheckBoxDO29)
        Me.Panel3.Location = New System.Drawing.Point(8, 136)
        Me.Panel3.Size = New System.Drawing.Size(576, 96)
        Me.Panel3.Visible = False
        '
        'CheckBoxDO23
        '
        Me.CheckBoxDO23.Location = New System.Drawing.Point(512, 8)
        Me.CheckBoxDO23.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO23.Text = "DO 23"
        '
        'CheckBoxDO22
        '
        Me.CheckBoxDO22.Location = New System.Drawing.Point(440, 8)
        Me.CheckBoxDO22.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO22.Text = "DO 22"
        '
        'CheckBoxDO21
        '
        Me.CheckBoxDO21.Location = New System.Drawing.Point(368, 8)
        Me.CheckBoxDO21.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO21.Text = "DO 21"
        '
        'CheckBoxDO20
        '
        Me.CheckBoxDO20.Location = New System.Drawing.Point(296, 8)
        Me.CheckBoxDO20.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO20.Text = "DO 20"
        '
        'CheckBoxDO19
        '
        Me.CheckBoxDO19.Location = New System.Drawing.Point(224, 8)
        Me.CheckBoxDO19.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO19.Text = "DO 19"
        '
        'CheckBoxDO18
        '
        Me.CheckBoxDO18.Location = New System.Drawing.Point(152, 8)
        Me.CheckBoxDO18.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO18.Text = "DO 18"
        '
        'CheckBoxDO17
        '
        Me.CheckBoxDO17.Location = New System.Drawing.Point(80, 8)
        Me.CheckBoxDO17.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO17.Text = "DO 17"
        '
        'CheckBoxDO16
        '
        Me.CheckBoxDO16.Location = New System.Drawing.Point(8, 8)
        Me.CheckBoxDO16.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO16.Text = "DO 16"
        '
        'CheckBoxDO28
        '
        Me.CheckBoxDO28.Location = New System.Drawing.Point(296, 56)
        Me.CheckBoxDO28.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO28.Text = "DO 28"
        '
        'CheckBoxDO26
        '
        Me.CheckBoxDO26.Location = New System.Drawing.Point(152, 56)
        Me.CheckBoxDO26.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO26.Text = "DO 26"
        '
        'CheckBoxDO25
        '
        Me.CheckBoxDO25.Location = New System.Drawing.Point(80, 56)
        Me.CheckBoxDO25.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO25.Text = "DO 25"
        '
        'CheckBoxDO24
        '
        Me.CheckBoxDO24.Location = New System.Drawing.Point(8, 56)
        Me.CheckBoxDO24.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO24.Text = "DO 24"
        '
        'CheckBoxDO31
        '
        Me.CheckBoxDO31.Location = New System.Drawing.Point(512, 56)
        Me.CheckBoxDO31.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO31.Text = "DO 31"
        '
        'CheckBoxDO27
        '
        Me.CheckBoxDO27.Location = New System.Drawing.Point(224, 56)
        Me.CheckBoxDO27.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO27.Text = "DO 27"
        '
        'CheckBoxDO30
        '
        Me.CheckBoxDO30.Location = New System.Drawing.Point(440, 56)
        Me.CheckBoxDO30.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO30.Text = "DO 30"
        '
        'CheckBoxDO29
        '
        Me.CheckBoxDO29.Location = New System.Drawing.Point(368, 56)
        Me.CheckBoxDO29.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO29.Text = "DO 29"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.CheckBoxDO0)
        Me.Panel1.Controls.Add(Me.CheckBoxDO1)
        Me.Panel1.Controls.Add(Me.CheckBoxDO2)
        Me.Panel1.Controls.Add(Me.CheckBoxDO3)
        Me.Panel1.Controls.Add(Me.CheckBoxDO4)
        Me.Panel1.Controls.Add(Me.CheckBoxDO5)
        Me.Panel1.Controls.Add(Me.CheckBoxDO6)
        Me.Panel1.Controls.Add(Me.CheckBoxDO7)
        Me.Panel1.Location = New System.Drawing.Point(8, 40)
        Me.Panel1.Size = New System.Drawing.Size(576, 40)
        Me.Panel1.Visible = False
        '
        'CheckBoxDO0
        '
        Me.CheckBoxDO0.Location = New System.Drawing.Point(8, 8)
        Me.CheckBoxDO0.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO0.Text = "DO 0"
        '
        'CheckBoxDO1
        '
        Me.CheckBoxDO1.Location = New System.Drawing.Point(80, 8)
        Me.CheckBoxDO1.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO1.Text = "DO 1"
        '
        'CheckBoxDO2
        '
        Me.CheckBoxDO2.Location = New System.Drawing.Point(152, 8)
        Me.CheckBoxDO2.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO2.Text = "DO 2"
        '
        'CheckBoxDO3
        '
        Me.CheckBoxDO3.Location = New System.Drawing.Point(224, 8)
        Me.CheckBoxDO3.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO3.Text = "DO 3"
        '
        'CheckBoxDO4
        '
        Me.CheckBoxDO4.Location = New System.Drawing.Point(296, 8)
        Me.CheckBoxDO4.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO4.Text = "DO 4"
        '
        'CheckBoxDO5
        '
        Me.CheckBoxDO5.Location = New System.Drawing.Point(368, 8)
        Me.CheckBoxDO5.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO5.Text = "DO 5"
        '
        'CheckBoxDO6
        '
        Me.CheckBoxDO6.Location = New System.Drawing.Point(440, 8)
        Me.CheckBoxDO6.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO6.Text = "DO 6"
        '
        'CheckBoxDO7
        '
        Me.CheckBoxDO7.Location = New System.Drawing.Point(512, 8)
        Me.CheckBoxDO7.Size = New System.Drawing.Size(56, 20)
        Me.CheckBoxDO7.Text = "DO 7"
        '
        'TextBoxDO
        '
        Me.TextBoxDO.Location = New System.Drawing.Point(256, 8)
        Me.TextBoxDO.ReadOnly = True
        Me.TextBoxDO.Size = New System.Drawing.Size(328, 22)
        Me.TextBoxDO.Text = ""
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(192, 8)
        Me.Label2.Size = New System.Drawing.Size(48, 20)
        Me.Label2.Text = "Slot"
        '
        'ComboBoxDOSlot
        '
        Me.ComboBoxDOSlot.Items.Add("1")
        Me.ComboBoxDOSlot.Items.Add("2")
        Me.ComboBoxDOSlot.Items.Add("3")
        Me.ComboBoxDOSlot.Items.Add("4")
        Me.ComboBoxDOSlot.Items.Add("5")
        Me.ComboBoxDOSlot.Items.Add("6")
        Me.ComboBoxDOSlot.Items.Add("7")
        Me.ComboBoxDOSlot.Location = New System.Drawing.Point(112, 8)
        Me.ComboBoxDOSlot.Size = New System.Drawing.Size(72, 20)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Text = "Choose DO Card in"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.CheckBoxDO8)
        Me.Panel2.Controls.Add(Me.CheckBoxDO9)
        Me.Panel2.Controls.Add(Me.CheckBoxDO10)
        Me.Panel2.Controls.Add(Me.CheckBoxDO11)
        Me.Panel2.Controls.Add(Me.CheckBoxDO12)
        Me.Panel2.Controls.Add(Me.CheckBoxDO13)
        Me.Panel2.Controls.Add(Me.CheckBoxDO14)
        Me.Panel2.Controls.Add(Me.CheckBoxDO15)
        Me.Panel2.Location = New System.Drawing.Point(8, 88)
        Me.Panel2.Size = New System.Drawing.Size(576, 40)
        Me.Panel2.Visible = False
        '
        'CheckBoxDO8
        '
        Me.CheckBoxDO8.Location = New System.Drawing.Point(8, 8)
        Me.CheckBoxDO8.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO8.Text = "DO 8"
        '
        'CheckBoxDO9
        '
        Me.CheckBoxDO9.Location = New System.Drawing.Point(80, 8)
        Me.CheckBoxDO9.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO9.Text = "DO 9"
        '
        'CheckBoxDO10
        '
        Me.CheckBoxDO10.Location = New System.Drawing.Point(152, 8)
        Me.CheckBoxDO10.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO10.Text = "DO 10"
        '
        'CheckBoxDO11
        '
        Me.CheckBoxDO11.Location = New System.Drawing.Point(224, 8)
        Me.CheckBoxDO11.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO11.Text = "DO 11"
        '
        'CheckBoxDO12
        '
        Me.CheckBoxDO12.Location = New System.Drawing.Point(296, 8)
        Me.CheckBoxDO12.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO12.Text = "DO 12"
        '
        'CheckBoxDO13
        '
        Me.CheckBoxDO13.Location = New System.Drawing.Point(368, 8)
        Me.CheckBoxDO13.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO13.Text = "DO 13"
        '
        'CheckBoxDO14
        '
        Me.CheckBoxDO14.Location = New System.Drawing.Point(440, 8)
        Me.CheckBoxDO14.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO14.Text = "DO 14"
        '
        'CheckBoxDO15
        '
        Me.CheckBoxDO15.Location = New System.Drawing.Point(512, 8)
        Me.CheckBoxDO15.Size = New System.Drawing.Size(64, 20)
        Me.CheckBoxDO15.Text = "DO 15"
        '
        'TabPageDI
        '
        Me.TabPageDI.Controls.Add(Me.BtnAutoDI)
        Me.TabPageDI.Controls.Add(Me.Panel4)
        Me.TabPageDI.Controls.Add(Me.TextBoxDI)
        Me.TabPageDI.Controls.Add(Me.Label3)
        Me.TabPageDI.Controls.Add(Me.ComboBoxDISlot)
        Me.TabPageDI.Controls.Add(Me.Label4)
        Me.TabPageDI.Controls.Add(Me.Panel5)
        Me.TabPageDI.Controls.Add(Me.Panel6)
        Me.TabPageDI.Controls.Add(Me.BtnManualDI)
        Me.TabPageDI.Location = New System.Drawing.Point(4, 21)
        Me.TabPageDI.Size = New System.Drawing.Size(592, 327)
        Me.TabPageDI.Text = "Digtal Input"
        '
        'BtnAutoDI
        '
        Me.BtnAutoDI.Location = New System.Drawing.Point(120, 264)
        Me.BtnAutoDI.Size = New System.Drawing.Size(152, 23)
        Me.BtnAutoDI.Text = "Auto Scan DI Enable"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.PanelDI0)
        Me.Panel4.Controls.Add(Me.PanelDI1)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.PanelDI2)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.PanelDI3)
        Me.Panel4.Controls.Add(Me.PanelDI4)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.PanelDI5)
        Me.Panel4.Controls.Add(Me.PanelDI6)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.Controls.Add(Me.PanelDI7)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Location = New System.Drawing.Point(8, 40)
        Me.Panel4.Size = New System.Drawing.Size(576, 40)
        Me.Panel4.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(32, 16)
        Me.Label5.Size = New System.Drawing.Size(40, 20)
        Me.Label5.Text = "DI 0"
        '
        'PanelDI0
        '
        Me.PanelDI0.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI0.Location = New System.Drawing.Point(8, 16)
        Me.PanelDI0.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI1
        '
        Me.PanelDI1.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI1.Location = New System.Drawing.Point(80, 16)
        Me.PanelDI1.Size = New System.Drawing.Size(16, 16)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(104, 16)
        Me.Label6.Size = New System.Drawing.Size(40, 20)
        Me.Label6.Text = "DI 1"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(176, 16)
        Me.Label7.Size = New System.Drawing.Size(40, 20)
        Me.Label7.Text = "DI 2"
        '
        'PanelDI2
        '
        Me.PanelDI2.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI2.Location = New System.Drawing.Point(152, 16)
        Me.PanelDI2.Size = New System.Drawing.Size(16, 16)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(248, 16)
        Me.Label8.Size = New System.Drawing.Size(40, 20)
        Me.Label8.Text = "DI 3"
        '
        'PanelDI3
        '
        Me.PanelDI3.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI3.Location = New System.Drawing.Point(224, 16)
        Me.PanelDI3.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI4
        '
        Me.PanelDI4.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI4.Location = New System.Drawing.Point(296, 16)
        Me.PanelDI4.Size = New System.Drawing.Size(16, 16)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(320, 16)
        Me.Label9.Size = New System.Drawing.Size(40, 20)
        Me.Label9.Text = "DI 4"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(392, 16)
        Me.Label10.Size = New System.Drawing.Size(40, 20)
        Me.Label10.Text = "DI 5"
        '
        'PanelDI5
        '
        Me.PanelDI5.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI5.Location = New System.Drawing.Point(368, 16)
        Me.PanelDI5.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI6
        '
        Me.PanelDI6.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI6.Location = New System.Drawing.Point(440, 16)
        Me.PanelDI6.Size = New System.Drawing.Size(16, 16)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(464, 16)
        Me.Label11.Size = New System.Drawing.Size(40, 20)
        Me.Label11.Text = "DI 6"
        '
        'PanelDI7
        '
        Me.PanelDI7.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI7.Location = New System.Drawing.Point(512, 16)
        Me.PanelDI7.Size = New System.Drawing.Size(16, 16)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(536, 16)
        Me.Label12.Size = New System.Drawing.Size(40, 20)
        Me.Label12.Text = "DI 7"
        '
        'TextBoxDI
        '
        Me.TextBoxDI.Location = New System.Drawing.Point(256, 8)
        Me.TextBoxDI.ReadOnly = True
        Me.TextBoxDI.Size = New System.Drawing.Size(328, 22)
        Me.TextBoxDI.Text = ""
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(192, 8)
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.Text = "Slot"
        '
        'ComboBoxDISlot
        '
        Me.ComboBoxDISlot.Items.Add("1")
        Me.ComboBoxDISlot.Items.Add("2")
        Me.ComboBoxDISlot.Items.Add("3")
        Me.ComboBoxDISlot.Items.Add("4")
        Me.ComboBoxDISlot.Items.Add("5")
        Me.ComboBoxDISlot.Items.Add("6")
        Me.ComboBoxDISlot.Items.Add("7")
        Me.ComboBoxDISlot.Location = New System.Drawing.Point(112, 8)
        Me.ComboBoxDISlot.Size = New System.Drawing.Size(72, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Text = "Choose DI Card in"
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.PanelDI10)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.PanelDI11)
        Me.Panel5.Controls.Add(Me.PanelDI15)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.PanelDI12)
        Me.Panel5.Controls.Add(Me.PanelDI8)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Controls.Add(Me.PanelDI13)
        Me.Panel5.Controls.Add(Me.Label18)
        Me.Panel5.Controls.Add(Me.PanelDI14)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.PanelDI9)
        Me.Panel5.Location = New System.Drawing.Point(8, 88)
        Me.Panel5.Size = New System.Drawing.Size(576, 40)
        Me.Panel5.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(176, 16)
        Me.Label13.Size = New System.Drawing.Size(40, 20)
        Me.Label13.Text = "DI 10"
        '
        'PanelDI10
        '
        Me.PanelDI10.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI10.Location = New System.Drawing.Point(152, 16)
        Me.PanelDI10.Size = New System.Drawing.Size(16, 16)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(536, 16)
        Me.Label14.Size = New System.Drawing.Size(40, 20)
        Me.Label14.Text = "DI 15"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(32, 16)
        Me.Label15.Size = New System.Drawing.Size(40, 20)
        Me.Label15.Text = "DI 8"
        '
        'PanelDI11
        '
        Me.PanelDI11.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI11.Location = New System.Drawing.Point(224, 16)
        Me.PanelDI11.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI15
        '
        Me.PanelDI15.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI15.Location = New System.Drawing.Point(512, 16)
        Me.PanelDI15.Size = New System.Drawing.Size(16, 16)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(320, 16)
        Me.Label16.Size = New System.Drawing.Size(40, 20)
        Me.Label16.Text = "DI 12"
        '
        'PanelDI12
        '
        Me.PanelDI12.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI12.Location = New System.Drawing.Point(296, 16)
        Me.PanelDI12.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI8
        '
        Me.PanelDI8.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI8.Location = New System.Drawing.Point(8, 16)
        Me.PanelDI8.Size = New System.Drawing.Size(16, 16)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(248, 16)
        Me.Label17.Size = New System.Drawing.Size(40, 20)
        Me.Label17.Text = "DI 11"
        '
        'PanelDI13
        '
        Me.PanelDI13.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI13.Location = New System.Drawing.Point(368, 16)
        Me.PanelDI13.Size = New System.Drawing.Size(16, 16)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(392, 16)
        Me.Label18.Size = New System.Drawing.Size(40, 20)
        Me.Label18.Text = "DI 13"
        '
        'PanelDI14
        '
        Me.PanelDI14.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI14.Location = New System.Drawing.Point(440, 16)
        Me.PanelDI14.Size = New System.Drawing.Size(16, 16)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(464, 16)
        Me.Label19.Size = New System.Drawing.Size(40, 20)
        Me.Label19.Text = "DI 14"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(104, 16)
        Me.Label20.Size = New System.Drawing.Size(40, 20)
        Me.Label20.Text = "DI 9"
        '
        'PanelDI9
        '
        Me.PanelDI9.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI9.Location = New System.Drawing.Point(80, 16)
        Me.PanelDI9.Size = New System.Drawing.Size(16, 16)
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label21)
        Me.Panel6.Controls.Add(Me.PanelDI16)
        Me.Panel6.Controls.Add(Me.PanelDI20)
        Me.Panel6.Controls.Add(Me.Label22)
        Me.Panel6.Controls.Add(Me.PanelDI23)
        Me.Panel6.Controls.Add(Me.PanelDI19)
        Me.Panel6.Controls.Add(Me.Label23)
        Me.Panel6.Controls.Add(Me.Label24)
        Me.Panel6.Controls.Add(Me.PanelDI18)
        Me.Panel6.Controls.Add(Me.Label25)
        Me.Panel6.Controls.Add(Me.PanelDI17)
        Me.Panel6.Controls.Add(Me.Label26)
        Me.Panel6.Controls.Add(Me.Label27)
        Me.Panel6.Controls.Add(Me.PanelDI22)
        Me.Panel6.Controls.Add(Me.Label28)
        Me.Panel6.Controls.Add(Me.PanelDI21)
        Me.Panel6.Controls.Add(Me.PanelDI26)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.PanelDI24)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.PanelDI28)
        Me.Panel6.Controls.Add(Me.PanelDI29)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.PanelDI30)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.Label33)
        Me.Panel6.Controls.Add(Me.PanelDI31)
        Me.Panel6.Controls.Add(Me.PanelDI27)
        Me.Panel6.Controls.Add(Me.Label34)
        Me.Panel6.Controls.Add(Me.PanelDI25)
        Me.Panel6.Controls.Add(Me.Label35)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Location = New System.Drawing.Point(8, 136)
        Me.Panel6.Size = New System.Drawing.Size(584, 104)
        Me.Panel6.Visible = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(248, 16)
        Me.Label21.Size = New System.Drawing.Size(40, 20)
        Me.Label21.Text = "DI 19"
        '
        'PanelDI16
        '
        Me.PanelDI16.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI16.Location = New System.Drawing.Point(8, 16)
        Me.PanelDI16.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI20
        '
        Me.PanelDI20.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI20.Location = New System.Drawing.Point(296, 16)
        Me.PanelDI20.Size = New System.Drawing.Size(16, 16)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(320, 16)
        Me.Label22.Size = New System.Drawing.Size(40, 20)
        Me.Label22.Text = "DI 20"
        '
        'PanelDI23
        '
        Me.PanelDI23.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI23.Location = New System.Drawing.Point(512, 16)
        Me.PanelDI23.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI19
        '
        Me.PanelDI19.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI19.Location = New System.Drawing.Point(224, 16)
        Me.PanelDI19.Size = New System.Drawing.Size(16, 16)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(32, 16)
        Me.Label23.Size = New System.Drawing.Size(40, 20)
        Me.Label23.Text = "DI 16"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(536, 16)
        Me.Label24.Size = New System.Drawing.Size(40, 20)
        Me.Label24.Text = "DI 23"
        '
        'PanelDI18
        '
        Me.PanelDI18.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI18.Location = New System.Drawing.Point(152, 16)
        Me.PanelDI18.Size = New System.Drawing.Size(16, 16)
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(176, 16)
        Me.Label25.Size = New System.Drawing.Size(40, 20)
        Me.Label25.Text = "DI 18"
        '
        'PanelDI17
        '
        Me.PanelDI17.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI17.Location = New System.Drawing.Point(80, 16)
        Me.PanelDI17.Size = New System.Drawing.Size(16, 16)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(104, 16)
        Me.Label26.Size = New System.Drawing.Size(40, 20)
        Me.Label26.Text = "DI 17"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(464, 16)
        Me.Label27.Size = New System.Drawing.Size(40, 20)
        Me.Label27.Text = "DI 22"
        '
        'PanelDI22
        '
        Me.PanelDI22.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI22.Location = New System.Drawing.Point(440, 16)
        Me.PanelDI22.Size = New System.Drawing.Size(16, 16)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(392, 16)
        Me.Label28.Size = New System.Drawing.Size(40, 20)
        Me.Label28.Text = "DI 21"
        '
        'PanelDI21
        '
        Me.PanelDI21.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI21.Location = New System.Drawing.Point(368, 16)
        Me.PanelDI21.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI26
        '
        Me.PanelDI26.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI26.Location = New System.Drawing.Point(152, 56)
        Me.PanelDI26.Size = New System.Drawing.Size(16, 16)
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(248, 56)
        Me.Label29.Size = New System.Drawing.Size(40, 20)
        Me.Label29.Text = "DI 27"
        '
        'PanelDI24
        '
        Me.PanelDI24.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI24.Location = New System.Drawing.Point(8, 56)
        Me.PanelDI24.Size = New System.Drawing.Size(16, 16)
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(536, 56)
        Me.Label30.Size = New System.Drawing.Size(40, 20)
        Me.Label30.Text = "DI 31"
        '
        'PanelDI28
        '
        Me.PanelDI28.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI28.Location = New System.Drawing.Point(296, 56)
        Me.PanelDI28.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI29
        '
        Me.PanelDI29.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI29.Location = New System.Drawing.Point(368, 56)
        Me.PanelDI29.Size = New System.Drawing.Size(16, 16)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(392, 56)
        Me.Label31.Size = New System.Drawing.Size(40, 20)
        Me.Label31.Text = "DI 29"
        '
        'PanelDI30
        '
        Me.PanelDI30.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI30.Location = New System.Drawing.Point(440, 56)
        Me.PanelDI30.Size = New System.Drawing.Size(16, 16)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(464, 56)
        Me.Label32.Size = New System.Drawing.Size(40, 20)
        Me.Label32.Text = "DI 30"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(320, 56)
        Me.Label33.Size = New System.Drawing.Size(40, 20)
        Me.Label33.Text = "DI 28"
        '
        'PanelDI31
        '
        Me.PanelDI31.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI31.Location = New System.Drawing.Point(512, 56)
        Me.PanelDI31.Size = New System.Drawing.Size(16, 16)
        '
        'PanelDI27
        '
        Me.PanelDI27.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI27.Location = New System.Drawing.Point(224, 56)
        Me.PanelDI27.Size = New System.Drawing.Size(16, 16)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(104, 56)
        Me.Label34.Size = New System.Drawing.Size(40, 20)
        Me.Label34.Text = "DI 25"
        '
        'PanelDI25
        '
        Me.PanelDI25.BackColor = System.Drawing.SystemColors.WindowText
        Me.PanelDI25.Location = New System.Drawing.Point(80, 56)
        Me.PanelDI25.Size = New System.Drawing.Size(16, 16)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(176, 56)
        Me.Label35.Size = New System.Drawing.Size(40, 20)
        Me.Label35.Text = "DI 26"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(32, 56)
        Me.Label36.Size = New System.Drawing.Size(40, 20)
        Me.Label36.Text = "DI 24"
        '
        'BtnManualDI
        '
        Me.BtnManualDI.Location = New System.Drawing.Point(320, 264)
        Me.BtnManualDI.Size = New System.Drawing.Size(152, 23)
        Me.BtnManualDI.Text = "Manual Scan DI"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(632, 416)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.BtnExit)
        Me.Text = "Demo DI & DO for Wincon8000"

    End Sub

End Class
