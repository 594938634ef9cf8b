Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'POZNÁMKA: následující procedura je vyžadována Návrhářem formulářů Windows´
    'Může být upravována pomocí Návrháře formulářu Windows.  
    'Neupravujte ji pomocí editoru zdrojového kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonLabel58.Size = New System.Drawing.Size(206, 29)
        Me.KryptonLabel58.TabIndex = 15
        Me.KryptonLabel58.Values.Text = "Heslem chráněná data"
        '
        'tbDelete
        '
        Me.tbDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbDelete.Location = New System.Drawing.Point(62, 103)
        Me.tbDelete.Name = "tbDelete"
        Me.tbDelete.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbDelete.Size = New System.Drawing.Size(208, 20)
        Me.tbDelete.TabIndex = 12
        '
        'panPass
        '
        Me.panPass.Controls.Add(Me.KryptonButton5)
        Me.panPass.Controls.Add(Me.KryptonLabel50)
        Me.panPass.Controls.Add(Me.KryptonLabel49)
        Me.panPass.Controls.Add(Me.inputPass)
        Me.panPass.Location = New System.Drawing.Point(900, 15)
        Me.panPass.Name = "panPass"
        Me.panPass.Size = New System.Drawing.Size(285, 113)
        Me.panPass.TabIndex = 2
        Me.panPass.Visible = False
        '
        'KryptonButton5
        '
        Me.KryptonButton5.Location = New System.Drawing.Point(15, 75)
        Me.KryptonButton5.Name = "KryptonButton5"
        Me.KryptonButton5.Size = New System.Drawing.Size(255, 25)
        Me.KryptonButton5.TabIndex = 29
        Me.KryptonButton5.Values.Text = "Ok"
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(15, 48)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel50.TabIndex = 28
        Me.KryptonLabel50.Values.Text = "Heslo"
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel49.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(206, 29)
        Me.KryptonLabel49.TabIndex = 15
        Me.KryptonLabel49.Values.Text = "Heslem chráněná data"
        '
        'inputPass
        '
        Me.inputPass.Location = New System.Drawing.Point(62, 48)
        Me.inputPass.Name = "inputPass"
        Me.inputPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.inputPass.Size = New System.Drawing.Size(208, 20)
        Me.inputPass.TabIndex = 12
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel35.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(130, 29)
        Me.KryptonLabel35.TabIndex = 14
        Me.KryptonLabel35.Values.Text = "Správce hesel"
        '
        'panWrite
        '
        Me.panWrite.Controls.Add(Me.KryptonLabel53)
        Me.panWrite.Controls.Add(Me.KryptonButton6)
        Me.panWrite.Controls.Add(Me.KryptonLabel51)
        Me.panWrite.Controls.Add(Me.KryptonLabel52)
        Me.panWrite.Controls.Add(Me.tbZápisPass)
        Me.panWrite.Location = New System.Drawing.Point(900, 30)
        Me.panWrite.Name = "panWrite"
        Me.panWrite.Size = New System.Drawing.Size(285, 169)
        Me.panWrite.TabIndex = 28
        Me.panWrite.Visible = False
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel53.Location = New System.Drawing.Point(15, 43)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(233, 52)
        Me.KryptonLabel53.TabIndex = 30
        Me.KryptonLabel53.Values.Text = "Hlavní heslo pro kontrolu před uložením." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Uzavřením okna n" & _
            "ebo přepnutím záložky" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nebude uložení zá" & _
            "znamu dokončeno."
        '
        'KryptonButton6
        '
        Me.KryptonButton6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton6.Location = New System.Drawing.Point(15, 130)
        Me.KryptonButton6.Name = "KryptonButton6"
        Me.KryptonButton6.Size = New System.Drawing.Size(255, 25)
        Me.KryptonButton6.TabIndex = 29
        Me.KryptonButton6.Values.Text = "Ok"
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel51.Location = New System.Drawing.Point(15, 103)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel51.TabIndex = 28
        Me.KryptonLabel51.Values.Text = "Heslo"
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel52.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(206, 29)
        Me.KryptonLabel52.TabIndex = 15
        Me.KryptonLabel52.Values.Text = "Heslem chráněná data"
        '
        'tbZápisPass
        '
        Me.tbZápisPass.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbZápisPass.Location = New System.Drawing.Point(62, 103)
        Me.tbZápisPass.Name = "tbZápisPass"
        Me.tbZápisPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbZápisPass.Size = New System.Drawing.Size(208, 20)
        Me.tbZápisPass.TabIndex = 12
        '
        'panZněnaHesla
        '
        Me.panZněnaHesla.Controls.Add(Me.KryptonLabel64)
        Me.panZněnaHesla.Controls.Add(Me.tbLastPass)
        Me.panZněnaHesla.Controls.Add(Me.KryptonLabel63)
        Me.panZněnaHesla.Controls.Add(Me.tbNewPass)
        Me.panZněnaHesla.Controls.Add(Me.btnVytvořeníHesla)
        Me.panZněnaHesla.Controls.Add(Me.KryptonLabel61)
        Me.panZněnaHesla.Controls.Add(Me.KryptonLabel62)
        Me.panZněnaHesla.Controls.Add(Me.tbNewPass2)
        Me.panZněnaHesla.Location = New System.Drawing.Point(900, 35)
        Me.panZněnaHesla.Name = "panZněnaHesla"
        Me.panZněnaHesla.Size = New System.Drawing.Size(285, 164)
        Me.panZněnaHesla.TabIndex = 36
        Me.panZněnaHesla.Visible = False
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel64.Location = New System.Drawing.Point(15, 44)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel64.TabIndex = 33
        Me.KryptonLabel64.Values.Text = "Staré heslo"
        '
        'tbLastPass
        '
        Me.tbLastPass.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbLastPass.Location = New System.Drawing.Point(92, 44)
        Me.tbLastPass.Name = "tbLastPass"
        Me.tbLastPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbLastPass.Size = New System.Drawing.Size(178, 20)
        Me.tbLastPass.TabIndex = 32
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel63.Location = New System.Drawing.Point(15, 72)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel63.TabIndex = 31
        Me.KryptonLabel63.Values.Text = "Nové heslo"
        '
        'tbNewPass
        '
        Me.tbNewPass.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbNewPass.Location = New System.Drawing.Point(92, 72)
        Me.tbNewPass.Name = "tbNewPass"
        Me.tbNewPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPass.Size = New System.Drawing.Size(178, 20)
        Me.tbNewPass.TabIndex = 33
        '
        'btnVytvořeníHesla
        '
        Me.btnVytvořeníHesla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVytvořeníHesla.Location = New System.Drawing.Point(15, 126)
        Me.btnVytvořeníHesla.Name = "btnVytvořeníHesla"
        Me.btnVytvořeníHesla.Size = New System.Drawing.Size(255, 25)
        Me.btnVytvořeníHesla.TabIndex = 35
        Me.btnVytvořeníHesla.Values.Text = "Ok"
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel61.Location = New System.Drawing.Point(15, 99)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(77, 20)
        Me.KryptonLabel61.TabIndex = 28
        Me.KryptonLabel61.Values.Text = "Heslo znovu"
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel62.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(202, 29)
        Me.KryptonLabel62.TabIndex = 15
        Me.KryptonLabel62.Values.Text = "Změna hlavního hesla"
        '
        'tbNewPass2
        '
        Me.tbNewPass2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tbNewPass2.Location = New System.Drawing.Point(92, 99)
        Me.tbNewPass2.Name = "tbNewPass2"
        Me.tbNewPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbNewPass2.Size = New System.Drawing.Size(178, 20)
        Me.tbNewPass2.TabIndex = 34
        '
        'KryptonGroup15
        '
        Me.KryptonGroup15.Location = New System.Drawing.Point(3, 44)
        Me.KryptonGroup15.Name = "KryptonGroup15"
        '
        'KryptonGroup15.Panel
        '
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup24)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup19)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup18)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup17)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup16)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup13)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup12)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup11)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup10)
        Me.KryptonGroup15.Panel.Controls.Add(Me.KryptonGroup14)
        Me.KryptonGroup15.Size = New System.Drawing.Size(839, 579)
        Me.KryptonGroup15.StateCommon.Border.DrawBorders = ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.None
        Me.KryptonGroup15.TabIndex = 5
        '
        'KryptonGroup24
        '
        Me.KryptonGroup24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup24.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup24.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup24.Location = New System.Drawing.Point(686, 451)
        Me.KryptonGroup24.Name = "KryptonGroup24"
        '
        'KryptonGroup24.Panel
        '
        Me.KryptonGroup24.Panel.Controls.Add(Me.KryptonButton20)
        Me.KryptonGroup24.Panel.Controls.Add(Me.KryptonLabel82)
        Me.KryptonGroup24.Size = New System.Drawing.Size(112, 64)
        Me.KryptonGroup24.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup24.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup24.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup24.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup24.StateCommon.Border.Rounding = 4
        Me.KryptonGroup24.TabIndex = 9
        '
        'KryptonButton20
        '
        Me.KryptonButton20.Location = New System.Drawing.Point(8, 32)
        Me.KryptonButton20.Name = "KryptonButton20"
        Me.KryptonButton20.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton20.TabIndex = 0
        Me.KryptonButton20.Values.Text = "Zálohovat"
        '
        'KryptonLabel82
        '
        Me.KryptonLabel82.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel82.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel82.Name = "KryptonLabel82"
        Me.KryptonLabel82.Size = New System.Drawing.Size(103, 26)
        Me.KryptonLabel82.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel82.TabIndex = 28
        Me.KryptonLabel82.Values.Text = "Záloha"
        '
        'KryptonGroup19
        '
        Me.KryptonGroup19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup19.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup19.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup19.Location = New System.Drawing.Point(686, 213)
        Me.KryptonGroup19.Name = "KryptonGroup19"
        '
        'KryptonGroup19.Panel
        '
        Me.KryptonGroup19.Panel.Controls.Add(Me.KryptonLabel68)
        Me.KryptonGroup19.Panel.Controls.Add(Me.KryptonCheckButton1)
        Me.KryptonGroup19.Size = New System.Drawing.Size(112, 64)
        Me.KryptonGroup19.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup19.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup19.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup19.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup19.StateCommon.Border.Rounding = 4
        Me.KryptonGroup19.TabIndex = 6
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel68.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(103, 26)
        Me.KryptonLabel68.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel68.TabIndex = 0
        Me.KryptonLabel68.Values.Text = "Maskovat heslo"
        '
        'KryptonCheckButton1
        '
        Me.KryptonCheckButton1.Checked = True
        Me.KryptonCheckButton1.Location = New System.Drawing.Point(8, 32)
        Me.KryptonCheckButton1.Name = "KryptonCheckButton1"
        Me.KryptonCheckButton1.Size = New System.Drawing.Size(90, 25)
        Me.KryptonCheckButton1.TabIndex = 0
        Me.KryptonCheckButton1.Values.Text = "Zapnuto"
        '
        'KryptonGroup18
        '
        Me.KryptonGroup18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup18.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup18.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup18.Location = New System.Drawing.Point(686, 3)
        Me.KryptonGroup18.Name = "KryptonGroup18"
        '
        'KryptonGroup18.Panel
        '
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton13)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonLabel67)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton11)
        Me.KryptonGroup18.Panel.Controls.Add(Me.KryptonButton12)
        Me.KryptonGroup18.Size = New System.Drawing.Size(112, 134)
        Me.KryptonGroup18.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup18.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup18.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup18.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup18.StateCommon.Border.Rounding = 4
        Me.KryptonGroup18.TabIndex = 4
        '
        'KryptonButton13
        '
        Me.KryptonButton13.Location = New System.Drawing.Point(6, 103)
        Me.KryptonButton13.Name = "KryptonButton13"
        Me.KryptonButton13.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton13.TabIndex = 2
        Me.KryptonButton13.Values.Text = "Heslo"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel67.Location = New System.Drawing.Point(17, 3)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(75, 42)
        Me.KryptonLabel67.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel67.TabIndex = 28
        Me.KryptonLabel67.Values.Text = "Kopírovat " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "do scránky"
        '
        'KryptonButton11
        '
        Me.KryptonButton11.Location = New System.Drawing.Point(6, 47)
        Me.KryptonButton11.Name = "KryptonButton11"
        Me.KryptonButton11.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton11.TabIndex = 0
        Me.KryptonButton11.Values.Text = "Adresa"
        '
        'KryptonButton12
        '
        Me.KryptonButton12.Location = New System.Drawing.Point(6, 75)
        Me.KryptonButton12.Name = "KryptonButton12"
        Me.KryptonButton12.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton12.TabIndex = 1
        Me.KryptonButton12.Values.Text = "Uživ. jméno"
        '
        'KryptonGroup17
        '
        Me.KryptonGroup17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup17.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup17.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup17.Location = New System.Drawing.Point(686, 143)
        Me.KryptonGroup17.Name = "KryptonGroup17"
        '
        'KryptonGroup17.Panel
        '
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonButton14)
        Me.KryptonGroup17.Panel.Controls.Add(Me.KryptonLabel65)
        Me.KryptonGroup17.Size = New System.Drawing.Size(112, 64)
        Me.KryptonGroup17.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup17.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup17.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup17.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup17.StateCommon.Border.Rounding = 4
        Me.KryptonGroup17.TabIndex = 5
        '
        'KryptonButton14
        '
        Me.KryptonButton14.Location = New System.Drawing.Point(7, 32)
        Me.KryptonButton14.Name = "KryptonButton14"
        Me.KryptonButton14.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton14.TabIndex = 0
        Me.KryptonButton14.Values.Text = "Upravit"
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel65.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New System.Drawing.Size(103, 26)
        Me.KryptonLabel65.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel65.TabIndex = 0
        Me.KryptonLabel65.Values.Text = "Upravit záznam"
        '
        'KryptonGroup16
        '
        Me.KryptonGroup16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup16.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup16.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup16.Location = New System.Drawing.Point(686, 283)
        Me.KryptonGroup16.Name = "KryptonGroup16"
        '
        'KryptonGroup16.Panel
        '
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton15)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonButton10)
        Me.KryptonGroup16.Panel.Controls.Add(Me.KryptonLabel66)
        Me.KryptonGroup16.Size = New System.Drawing.Size(112, 92)
        Me.KryptonGroup16.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup16.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup16.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup16.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup16.StateCommon.Border.Rounding = 4
        Me.KryptonGroup16.TabIndex = 7
        '
        'KryptonButton15
        '
        Me.KryptonButton15.Location = New System.Drawing.Point(8, 32)
        Me.KryptonButton15.Name = "KryptonButton15"
        Me.KryptonButton15.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton15.TabIndex = 0
        Me.KryptonButton15.Values.Text = "Co je to"
        '
        'KryptonButton10
        '
        Me.KryptonButton10.Location = New System.Drawing.Point(8, 60)
        Me.KryptonButton10.Name = "KryptonButton10"
        Me.KryptonButton10.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton10.TabIndex = 1
        Me.KryptonButton10.Values.Text = "Provést"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel66.Location = New System.Drawing.Point(12, 3)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New System.Drawing.Size(84, 26)
        Me.KryptonLabel66.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel66.TabIndex = 0
        Me.KryptonLabel66.Values.Text = "Našeptávání"
        '
        'KryptonGroup13
        '
        Me.KryptonGroup13.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup13.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup13.Location = New System.Drawing.Point(203, 454)
        Me.KryptonGroup13.Name = "KryptonGroup13"
        '
        'KryptonGroup13.Panel
        '
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonButton7)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel54)
        Me.KryptonGroup13.Panel.Controls.Add(Me.tbSmazat)
        Me.KryptonGroup13.Panel.Controls.Add(Me.KryptonLabel55)
        Me.KryptonGroup13.Size = New System.Drawing.Size(477, 63)
        Me.KryptonGroup13.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup13.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup13.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup13.StateCommon.Border.Rounding = 4
        Me.KryptonGroup13.TabIndex = 3
        '
        'KryptonButton7
        '
        Me.KryptonButton7.Location = New System.Drawing.Point(380, 28)
        Me.KryptonButton7.Name = "KryptonButton7"
        Me.KryptonButton7.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton7.TabIndex = 1
        Me.KryptonButton7.Values.Text = "Smazat"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel54.Location = New System.Drawing.Point(13, 3)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(116, 26)
        Me.KryptonLabel54.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel54.TabIndex = 28
        Me.KryptonLabel54.Values.Text = "Smazání záznamu"
        '
        'tbSmazat
        '
        Me.tbSmazat.Location = New System.Drawing.Point(83, 30)
        Me.tbSmazat.Name = "tbSmazat"
        Me.tbSmazat.ReadOnly = True
        Me.tbSmazat.Size = New System.Drawing.Size(291, 20)
        Me.tbSmazat.TabIndex = 0
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(13, 30)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel55.TabIndex = 29
        Me.KryptonLabel55.Values.Text = "Nadpis"
        '
        'KryptonGroup12
        '
        Me.KryptonGroup12.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup12.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup12.Location = New System.Drawing.Point(203, 209)
        Me.KryptonGroup12.Name = "KryptonGroup12"
        '
        'KryptonGroup12.Panel
        '
        Me.KryptonGroup12.Panel.Controls.Add(Me.pbPassStrongEdit)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton16)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel42)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel47)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel45)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel44)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditPass2)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel43)
        Me.KryptonGroup12.Panel.Controls.Add(Me.KryptonLabel48)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditTitle)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditUrl)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditComment)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditUsername)
        Me.KryptonGroup12.Panel.Controls.Add(Me.tbEditPass)
        Me.KryptonGroup12.Size = New System.Drawing.Size(477, 239)
        Me.KryptonGroup12.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup12.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup12.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup12.StateCommon.Border.Rounding = 4
        Me.KryptonGroup12.TabIndex = 2
        '
        'pbPassStrongEdit
        '
        Me.pbPassStrongEdit.Location = New System.Drawing.Point(355, 117)
        Me.pbPassStrongEdit.Name = "pbPassStrongEdit"
        Me.pbPassStrongEdit.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.pbPassStrongEdit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbPassStrongEdit.Size = New System.Drawing.Size(94, 10)
        Me.pbPassStrongEdit.TabIndex = 27
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(352, 128)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(60, 16)
        Me.KryptonLinkLabel1.TabIndex = 28
        Me.KryptonLinkLabel1.Values.Text = "Síla hesla"
        '
        'KryptonButton16
        '
        Me.KryptonButton16.Location = New System.Drawing.Point(263, 197)
        Me.KryptonButton16.Name = "KryptonButton16"
        Me.KryptonButton16.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton16.TabIndex = 26
        Me.KryptonButton16.TabStop = False
        Me.KryptonButton16.Values.Text = "Zrušit"
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel42.Location = New System.Drawing.Point(13, 3)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(171, 26)
        Me.KryptonLabel42.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel42.TabIndex = 24
        Me.KryptonLabel42.Values.Text = "Vytvoření nového záznamu"
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(13, 35)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel47.TabIndex = 14
        Me.KryptonLabel47.Values.Text = "Nadpis"
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(13, 63)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel46.TabIndex = 15
        Me.KryptonLabel46.Values.Text = "Adresa"
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(13, 91)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel45.TabIndex = 16
        Me.KryptonLabel45.Values.Text = "Uživatelské jméno"
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Location = New System.Drawing.Point(359, 197)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton4.TabIndex = 6
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Text = "Uložit"
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(13, 119)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel44.TabIndex = 17
        Me.KryptonLabel44.Values.Text = "Heslo"
        '
        'tbEditPass2
        '
        Me.tbEditPass2.Location = New System.Drawing.Point(134, 145)
        Me.tbEditPass2.Name = "tbEditPass2"
        Me.tbEditPass2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbEditPass2.Size = New System.Drawing.Size(315, 20)
        Me.tbEditPass2.TabIndex = 4
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(13, 171)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel43.TabIndex = 18
        Me.KryptonLabel43.Values.Text = "Komentář"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Location = New System.Drawing.Point(13, 145)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(77, 20)
        Me.KryptonLabel48.TabIndex = 25
        Me.KryptonLabel48.Values.Text = "Heslo znovu"
        '
        'tbEditTitle
        '
        Me.tbEditTitle.Location = New System.Drawing.Point(134, 35)
        Me.tbEditTitle.Name = "tbEditTitle"
        Me.tbEditTitle.Size = New System.Drawing.Size(315, 20)
        Me.tbEditTitle.TabIndex = 0
        '
        'tbEditUrl
        '
        Me.tbEditUrl.Location = New System.Drawing.Point(134, 63)
        Me.tbEditUrl.Name = "tbEditUrl"
        Me.tbEditUrl.Size = New System.Drawing.Size(315, 20)
        Me.tbEditUrl.TabIndex = 1
        '
        'tbEditComment
        '
        Me.tbEditComment.Location = New System.Drawing.Point(134, 171)
        Me.tbEditComment.Name = "tbEditComment"
        Me.tbEditComment.Size = New System.Drawing.Size(315, 20)
        Me.tbEditComment.TabIndex = 5
        '
        'tbEditUsername
        '
        Me.tbEditUsername.Location = New System.Drawing.Point(134, 91)
        Me.tbEditUsername.Name = "tbEditUsername"
        Me.tbEditUsername.Size = New System.Drawing.Size(315, 20)
        Me.tbEditUsername.TabIndex = 2
        '
        'tbEditPass
        '
        Me.tbEditPass.Location = New System.Drawing.Point(134, 119)
        Me.tbEditPass.Name = "tbEditPass"
        Me.tbEditPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbEditPass.Size = New System.Drawing.Size(215, 20)
        Me.tbEditPass.TabIndex = 3
        '
        'KryptonGroup11
        '
        Me.KryptonGroup11.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup11.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup11.Location = New System.Drawing.Point(203, 3)
        Me.KryptonGroup11.Name = "KryptonGroup11"
        '
        'KryptonGroup11.Panel
        '
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLinkLabel2)
        Me.KryptonGroup11.Panel.Controls.Add(Me.pbPassStrong)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel38)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroup11.Panel.Controls.Add(Me.KryptonLabel40)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tbTitle)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tbUrl)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tbUsername)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tbPassword)
        Me.KryptonGroup11.Panel.Controls.Add(Me.tbComment)
        Me.KryptonGroup11.Size = New System.Drawing.Size(477, 200)
        Me.KryptonGroup11.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup11.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup11.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup11.StateCommon.Border.Rounding = 4
        Me.KryptonGroup11.TabIndex = 1
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(352, 137)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(60, 16)
        Me.KryptonLinkLabel2.TabIndex = 15
        Me.KryptonLinkLabel2.Values.Text = "Síla hesla"
        '
        'pbPassStrong
        '
        Me.pbPassStrong.Location = New System.Drawing.Point(355, 126)
        Me.pbPassStrong.Name = "pbPassStrong"
        Me.pbPassStrong.Properties.LookAndFeel.SkinName = "The Asphalt World"
        Me.pbPassStrong.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.pbPassStrong.Size = New System.Drawing.Size(94, 10)
        Me.pbPassStrong.TabIndex = 14
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel41.Location = New System.Drawing.Point(13, 12)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(131, 26)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel41.TabIndex = 13
        Me.KryptonLabel41.Values.Text = "Procházení záznamů"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(13, 44)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel36.TabIndex = 3
        Me.KryptonLabel36.Values.Text = "Nadpis"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(13, 72)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel37.TabIndex = 4
        Me.KryptonLabel37.Values.Text = "Adresa"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(13, 100)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel38.TabIndex = 5
        Me.KryptonLabel38.Values.Text = "Uživatelské jméno"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(13, 128)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel39.TabIndex = 6
        Me.KryptonLabel39.Values.Text = "Heslo"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(13, 156)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel40.TabIndex = 7
        Me.KryptonLabel40.Values.Text = "Komentář"
        '
        'tbTitle
        '
        Me.tbTitle.Location = New System.Drawing.Point(134, 44)
        Me.tbTitle.Name = "tbTitle"
        Me.tbTitle.ReadOnly = True
        Me.tbTitle.Size = New System.Drawing.Size(315, 20)
        Me.tbTitle.TabIndex = 0
        '
        'tbUrl
        '
        Me.tbUrl.Location = New System.Drawing.Point(134, 72)
        Me.tbUrl.Name = "tbUrl"
        Me.tbUrl.ReadOnly = True
        Me.tbUrl.Size = New System.Drawing.Size(315, 20)
        Me.tbUrl.TabIndex = 1
        '
        'tbUsername
        '
        Me.tbUsername.Location = New System.Drawing.Point(134, 100)
        Me.tbUsername.Name = "tbUsername"
        Me.tbUsername.ReadOnly = True
        Me.tbUsername.Size = New System.Drawing.Size(315, 20)
        Me.tbUsername.TabIndex = 2
        '
        'tbPassword
        '
        Me.tbPassword.Location = New System.Drawing.Point(134, 128)
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.tbPassword.ReadOnly = True
        Me.tbPassword.Size = New System.Drawing.Size(215, 20)
        Me.tbPassword.TabIndex = 3
        '
        'tbComment
        '
        Me.tbComment.Location = New System.Drawing.Point(134, 156)
        Me.tbComment.Name = "tbComment"
        Me.tbComment.ReadOnly = True
        Me.tbComment.Size = New System.Drawing.Size(315, 20)
        Me.tbComment.TabIndex = 4
        '
        'KryptonGroup10
        '
        Me.KryptonGroup10.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup10.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup10.Location = New System.Drawing.Point(6, 3)
        Me.KryptonGroup10.Name = "KryptonGroup10"
        '
        'KryptonGroup10.Panel
        '
        Me.KryptonGroup10.Panel.Controls.Add(Me.KryptonLabel59)
        Me.KryptonGroup10.Panel.Controls.Add(Me.lbZáznamy)
        Me.KryptonGroup10.Size = New System.Drawing.Size(191, 514)
        Me.KryptonGroup10.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup10.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup10.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup10.StateCommon.Border.Rounding = 4
        Me.KryptonGroup10.TabIndex = 0
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel59.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(131, 26)
        Me.KryptonLabel59.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel59.TabIndex = 14
        Me.KryptonLabel59.Values.Text = "Procházení záznamů"
        '
        'lbZáznamy
        '
        Me.lbZáznamy.Location = New System.Drawing.Point(13, 35)
        Me.lbZáznamy.Name = "lbZáznamy"
        Me.lbZáznamy.Size = New System.Drawing.Size(160, 466)
        Me.lbZáznamy.Sorted = True
        Me.lbZáznamy.TabIndex = 0
        '
        'KryptonGroup14
        '
        Me.KryptonGroup14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup14.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup14.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup14.Location = New System.Drawing.Point(686, 381)
        Me.KryptonGroup14.Name = "KryptonGroup14"
        '
        'KryptonGroup14.Panel
        '
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonButton9)
        Me.KryptonGroup14.Panel.Controls.Add(Me.KryptonLabel60)
        Me.KryptonGroup14.Size = New System.Drawing.Size(112, 64)
        Me.KryptonGroup14.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup14.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup14.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup14.StateCommon.Border.Rounding = 4
        Me.KryptonGroup14.TabIndex = 8
        '
        'KryptonButton9
        '
        Me.KryptonButton9.Location = New System.Drawing.Point(8, 32)
        Me.KryptonButton9.Name = "KryptonButton9"
        Me.KryptonButton9.Size = New System.Drawing.Size(90, 25)
        Me.KryptonButton9.TabIndex = 0
        Me.KryptonButton9.Values.Text = "Provést"
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.MiniBold
        Me.KryptonLabel60.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(103, 26)
        Me.KryptonLabel60.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.KryptonLabel60.TabIndex = 28
        Me.KryptonLabel60.Values.Text = "Změna hl. hesla"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(200, 233)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(60, 65)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 37
        Me.PictureBox6.TabStop = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PictureBox3)
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup22)
        Me.XtraTabPage1.Controls.Add(Me.KryptonGroup23)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(804, 565)
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(630, 303)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(170, 256)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'KryptonGroup22
        '
        Me.KryptonGroup22.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup22.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup22.Location = New System.Drawing.Point(8, 116)
        Me.KryptonGroup22.Name = "KryptonGroup22"
        '
        'KryptonGroup22.Panel
        '
        Me.KryptonGroup22.Panel.Controls.Add(Me.KryptonButton21)
        Me.KryptonGroup22.Panel.Controls.Add(Me.KryptonLabel81)
        Me.KryptonGroup22.Panel.Controls.Add(Me.KryptonButton30)
        Me.KryptonGroup22.Panel.Controls.Add(Me.listZálohy)
        Me.KryptonGroup22.Size = New System.Drawing.Size(600, 437)
        Me.KryptonGroup22.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup22.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup22.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup22.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup22.StateCommon.Border.Rounding = 4
        Me.KryptonGroup22.TabIndex = 20
        '
        'KryptonButton21
        '
        Me.KryptonButton21.Location = New System.Drawing.Point(420, 69)
        Me.KryptonButton21.Name = "KryptonButton21"
        Me.KryptonButton21.Size = New System.Drawing.Size(112, 25)
        Me.KryptonButton21.TabIndex = 2
        Me.KryptonButton21.TabStop = False
        Me.KryptonButton21.Values.Text = "Smazat"
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel81.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(160, 29)
        Me.KryptonLabel81.TabIndex = 13
        Me.KryptonLabel81.Values.Text = "Uložené zálohy"
        '
        'KryptonButton30
        '
        Me.KryptonButton30.Location = New System.Drawing.Point(420, 38)
        Me.KryptonButton30.Name = "KryptonButton30"
        Me.KryptonButton30.Size = New System.Drawing.Size(112, 25)
        Me.KryptonButton30.TabIndex = 1
        Me.KryptonButton30.TabStop = False
        Me.KryptonButton30.Values.Text = "Obnovit"
        '
        'listZálohy
        '
        Me.listZálohy.Location = New System.Drawing.Point(10, 38)
        Me.listZálohy.Name = "listZálohy"
        Me.listZálohy.Size = New System.Drawing.Size(400, 384)
        Me.listZálohy.TabIndex = 0
        '
        'KryptonGroup23
        '
        Me.KryptonGroup23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup23.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup23.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup23.Location = New System.Drawing.Point(8, 10)
        Me.KryptonGroup23.Name = "KryptonGroup23"
        '
        'KryptonGroup23.Panel
        '
        Me.KryptonGroup23.Panel.Controls.Add(Me.KryptonLabel84)
        Me.KryptonGroup23.Panel.Controls.Add(Me.KryptonLabel85)
        Me.KryptonGroup23.Panel.Controls.Add(Me.KryptonButton29)
        Me.KryptonGroup23.Panel.Controls.Add(Me.KryptonLabel86)
        Me.KryptonGroup23.Size = New System.Drawing.Size(790, 100)
        Me.KryptonGroup23.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup23.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup23.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup23.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup23.StateCommon.Border.Rounding = 4
        Me.KryptonGroup23.TabIndex = 19
        '
        'KryptonLabel84
        '
        Me.KryptonLabel84.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel84.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel84.Name = "KryptonLabel84"
        Me.KryptonLabel84.Size = New System.Drawing.Size(125, 29)
        Me.KryptonLabel84.TabIndex = 13
        Me.KryptonLabel84.Values.Text = "Nová záloha"
        '
        'KryptonLabel85
        '
        Me.KryptonLabel85.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel85.Name = "KryptonLabel85"
        Me.KryptonLabel85.Size = New System.Drawing.Size(470, 20)
        Me.KryptonLabel85.TabIndex = 14
        Me.KryptonLabel85.Values.Text = "Záloha je kopie souboru s hesly passfile.gpc, chráněná stejným hlavním heslem."
        '
        'KryptonButton29
        '
        Me.KryptonButton29.Location = New System.Drawing.Point(669, 64)
        Me.KryptonButton29.Name = "KryptonButton29"
        Me.KryptonButton29.Size = New System.Drawing.Size(112, 25)
        Me.KryptonButton29.TabIndex = 0
        Me.KryptonButton29.TabStop = False
        Me.KryptonButton29.Values.Text = "Zálohovat nyní"
        '
        'KryptonLabel86
        '
        Me.KryptonLabel86.Location = New System.Drawing.Point(10, 64)
        Me.KryptonLabel86.Name = "KryptonLabel86"
        Me.KryptonLabel86.Size = New System.Drawing.Size(520, 20)
        Me.KryptonLabel86.TabIndex = 15
        Me.KryptonLabel86.Values.Text = "Ukládá se do složky Backup ve složce uživatele pod názvem s datem a časem zálohy."
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'TabActivation
        '
        Me.TabActivation.Appearance.PageClient.BackColor = System.Drawing.Color.Black
        Me.TabActivation.Appearance.PageClient.Options.UseBackColor = True
        Me.TabActivation.Controls.Add(Me.KryptonGroup7)
        Me.TabActivation.Controls.Add(Me.KryptonGroup5)
        Me.TabActivation.Controls.Add(Me.KryptonGroup6)
        Me.TabActivation.Controls.Add(Me.PanActZadávání)
        Me.TabActivation.Controls.Add(Me.KryptonLabel4)
        Me.TabActivation.Controls.Add(Me.PictureBox4)
        Me.TabActivation.Image = CType(resources.GetObject("TabActivation.Image"), System.Drawing.Image)
        Me.TabActivation.Name = "TabActivation"
        Me.TabActivation.Size = New System.Drawing.Size(804, 565)
        '
        'KryptonGroup7
        '
        Me.KryptonGroup7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup7.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup7.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup7.Location = New System.Drawing.Point(8, 312)
        Me.KryptonGroup7.Name = "KryptonGroup7"
        '
        'KryptonGroup7.Panel
        '
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroup7.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup7.Size = New System.Drawing.Size(793, 103)
        Me.KryptonGroup7.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup7.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup7.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup7.StateCommon.Border.Rounding = 4
        Me.KryptonGroup7.TabIndex = 15
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(245, 29)
        Me.KryptonLabel15.TabIndex = 13
        Me.KryptonLabel15.Values.Text = "Řešení problémů s aktivací"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel14.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(451, 52)
        Me.KryptonLabel14.TabIndex = 14
        Me.KryptonLabel14.Values.Text = resources.GetString("KryptonLabel14.Values.Text")
        '
        'KryptonGroup5
        '
        Me.KryptonGroup5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup5.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup5.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup5.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup5.Name = "KryptonGroup5"
        '
        'KryptonGroup5.Panel
        '
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroup5.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroup5.Size = New System.Drawing.Size(793, 160)
        Me.KryptonGroup5.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup5.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup5.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup5.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup5.StateCommon.Border.Rounding = 4
        Me.KryptonGroup5.TabIndex = 12
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton1.Location = New System.Drawing.Point(628, 127)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(158, 25)
        Me.KryptonButton1.TabIndex = 7
        Me.KryptonButton1.TabStop = False
        Me.KryptonButton1.Values.Text = "Přejít na aktivační web"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel11.Location = New System.Drawing.Point(191, 125)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(66, 29)
        Me.KryptonLabel11.TabIndex = 6
        Me.KryptonLabel11.Values.Text = "26107"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel12.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(522, 116)
        Me.KryptonLabel12.TabIndex = 5
        Me.KryptonLabel12.Values.Text = resources.GetString("KryptonLabel12.Values.Text")
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel13.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(225, 29)
        Me.KryptonLabel13.TabIndex = 4
        Me.KryptonLabel13.Values.Text = "Získání aktivačního klíče"
        '
        'KryptonGroup6
        '
        Me.KryptonGroup6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup6.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.KryptonGroup6.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.KryptonGroup6.Location = New System.Drawing.Point(8, 421)
        Me.KryptonGroup6.Name = "KryptonGroup6"
        '
        'KryptonGroup6.Panel
        '
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroup6.Panel.Controls.Add(Me.lblAktivovanýProgram)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroup6.Panel.Controls.Add(Me.KryptonListBox1)
        Me.KryptonGroup6.Size = New System.Drawing.Size(793, 138)
        Me.KryptonGroup6.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup6.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.KryptonGroup6.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup6.StateCommon.Border.Rounding = 4
        Me.KryptonGroup6.TabIndex = 11
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel10.Location = New System.Drawing.Point(473, 111)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(313, 20)
        Me.KryptonLabel10.TabIndex = 14
        Me.KryptonLabel10.Values.Text = "*Jsou rozpoznány raldaTro! programy verzí GUI 4 a vyšší"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel9.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(290, 29)
        Me.KryptonLabel9.TabIndex = 13
        Me.KryptonLabel9.Values.Text = "Aktivované raldaTro! programy*"
        '
        'lblAktivovanýProgram
        '
        Me.lblAktivovanýProgram.Location = New System.Drawing.Point(254, 64)
        Me.lblAktivovanýProgram.Name = "lblAktivovanýProgram"
        Me.lblAktivovanýProgram.Size = New System.Drawing.Size(139, 20)
        Me.lblAktivovanýProgram.TabIndex = 12
        Me.lblAktivovanýProgram.Values.Text = "Nebyl vybrán žádný klíč"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(230, 38)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(151, 20)
        Me.KryptonLabel7.TabIndex = 11
        Me.KryptonLabel7.Values.Text = "Program přiřazený ke klíči"
        '
        'KryptonListBox1
        '
        Me.KryptonListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonListBox1.Location = New System.Drawing.Point(10, 38)
        Me.KryptonListBox1.Name = "KryptonListBox1"
        Me.KryptonListBox1.Size = New System.Drawing.Size(209, 86)
        Me.KryptonListBox1.TabIndex = 0
        Me.KryptonListBox1.TabStop = False
        '
        'PanActZadávání
        '
        Me.PanActZadávání.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanActZadávání.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupToolbarContainer
        Me.PanActZadávání.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.GroupToolbarContainer
        Me.PanActZadávání.Location = New System.Drawing.Point(8, 211)
        Me.PanActZadávání.Name = "PanActZadávání"
        '
        'PanActZadávání.Panel
        '
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel8)
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel6)
        Me.PanActZadávání.Panel.Controls.Add(Me.KryptonLabel5)
        Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverKlic)
        Me.PanActZadávání.Panel.Controls.Add(Me.tbActOverMail)
        Me.PanActZadávání.Panel.Controls.Add(Me.btnOverKlic)
        Me.PanActZadávání.Panel.Controls.Add(Me.lblActOverKlice)
        Me.PanActZadávání.Size = New System.Drawing.Size(793, 95)
        Me.PanActZadávání.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PanActZadávání.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.PanActZadávání.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.OneNote
        Me.PanActZadávání.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.PanActZadávání.StateCommon.Border.Rounding = 4
        Me.PanActZadávání.TabIndex = 10
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(10, 64)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel8.TabIndex = 12
        Me.KryptonLabel8.Values.Text = "Aktivační klíč:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel6.TabIndex = 11
        Me.KryptonLabel6.Values.Text = "Email:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(122, 29)
        Me.KryptonLabel5.TabIndex = 10
        Me.KryptonLabel5.Values.Text = "Vložení klíče"
        '
        'tbActOverKlic
        '
        Me.tbActOverKlic.Location = New System.Drawing.Point(100, 64)
        Me.tbActOverKlic.Mask = "0000-0000-0000-0000"
        Me.tbActOverKlic.Name = "tbActOverKlic"
        Me.tbActOverKlic.Size = New System.Drawing.Size(130, 20)
        Me.tbActOverKlic.TabIndex = 1
        Me.tbActOverKlic.Text = "    -    -    -"
        '
        'tbActOverMail
        '
        Me.tbActOverMail.Location = New System.Drawing.Point(100, 38)
        Me.tbActOverMail.Name = "tbActOverMail"
        Me.tbActOverMail.Size = New System.Drawing.Size(130, 20)
        Me.tbActOverMail.TabIndex = 0
        '
        'btnOverKlic
        '
        Me.btnOverKlic.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOverKlic.Location = New System.Drawing.Point(696, 63)
        Me.btnOverKlic.Name = "btnOverKlic"
        Me.btnOverKlic.Size = New System.Drawing.Size(90, 25)
        Me.btnOverKlic.TabIndex = 2
        Me.btnOverKlic.Values.Text = "Ověření klíče"
        '
        'lblActOverKlice
        '
        Me.lblActOverKlice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblActOverKlice.Location = New System.Drawing.Point(556, 68)
        Me.lblActOverKlice.Name = "lblActOverKlice"
        Me.lblActOverKlice.Size = New System.Drawing.Size(134, 20)
        Me.lblActOverKlice.TabIndex = 5
        Me.lblActOverKlice.Values.Text = "Čeká se za zadání klíče"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldPanel
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(180, 29)
        Me.KryptonLabel4.TabIndex = 9
        Me.KryptonLabel4.Values.Text = "Aktivace programu"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(766, 8)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'TabSettings
        '
        Me.TabSettings.Controls.Add(Me.KryptonGroup21)
        Me.TabSettings.Controls.Add(Me.KryptonGroup3)
        Me.TabSettings.Controls.Add(Me.panSetZměny)
        Me.TabSettings.Controls.Add(Me.KryptonGroup1)
        Me.TabSettings.Controls.Add(Me.KryptonLabel18)
        Me.TabSettings.Image = CType(resources.GetObject("TabSettings.Image"), System.Drawing.Image)
        Me.TabSettings.Name = "TabSettings"
        Me.TabSettings.Size = New System.Drawing.Size(804, 565)
        '
        'KryptonGroup21
        '
        Me.KryptonGroup21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup21.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup21.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup21.Location = New System.Drawing.Point(8, 357)
        Me.KryptonGroup21.Name = "KryptonGroup21"
        '
        'KryptonGroup21.Panel
        '
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLabel80)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton19)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLabel79)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonButton18)
        Me.KryptonGroup21.Panel.Controls.Add(Me.KryptonLabel78)
        Me.KryptonGroup21.Size = New System.Drawing.Size(790, 100)
        Me.KryptonGroup21.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup21.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup21.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup21.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup21.StateCommon.Border.Rounding = 4
        Me.KryptonGroup21.TabIndex = 16
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel80.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(142, 29)
        Me.KryptonLabel80.TabIndex = 13
        Me.KryptonLabel80.Values.Text = "Soubor s hesly"
        '
        'KryptonButton19
        '
        Me.KryptonButton19.Location = New System.Drawing.Point(669, 63)
        Me.KryptonButton19.Name = "KryptonButton19"
        Me.KryptonButton19.Size = New System.Drawing.Size(112, 25)
        Me.KryptonButton19.TabIndex = 1
        Me.KryptonButton19.TabStop = False
        Me.KryptonButton19.Values.Text = "Importovat"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Location = New System.Drawing.Point(10, 66)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(330, 20)
        Me.KryptonLabel79.TabIndex = 15
        Me.KryptonLabel79.Values.Text = "Import souboru s hesly (nahradí soubor tohoto uživatele):"
        '
        'KryptonButton18
        '
        Me.KryptonButton18.Location = New System.Drawing.Point(669, 35)
        Me.KryptonButton18.Name = "KryptonButton18"
        Me.KryptonButton18.Size = New System.Drawing.Size(112, 25)
        Me.KryptonButton18.TabIndex = 0
        Me.KryptonButton18.TabStop = False
        Me.KryptonButton18.Values.Text = "Exportovat"
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(290, 20)
        Me.KryptonLabel78.TabIndex = 14
        Me.KryptonLabel78.Values.Text = "Export souboru s hesly do zvoleného umístění:"
        '
        'KryptonGroup3
        '
        Me.KryptonGroup3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup3.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup3.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup3.Location = New System.Drawing.Point(8, 201)
        Me.KryptonGroup3.Name = "KryptonGroup3"
        '
        'KryptonGroup3.Panel
        '
        Me.KryptonGroup3.Panel.Controls.Add(Me.numJméno)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel71)
        Me.KryptonGroup3.Panel.Controls.Add(Me.numClear)
        Me.KryptonGroup3.Panel.Controls.Add(Me.numHeslo)
        Me.KryptonGroup3.Panel.Controls.Add(Me.chbNašeptávání)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel73)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel74)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel75)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel76)
        Me.KryptonGroup3.Panel.Controls.Add(Me.KryptonLabel72)
        Me.KryptonGroup3.Size = New System.Drawing.Size(790, 150)
        Me.KryptonGroup3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup3.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup3.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup3.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup3.StateCommon.Border.Rounding = 4
        Me.KryptonGroup3.TabIndex = 15
        '
        'numJméno
        '
        Me.numJméno.Location = New System.Drawing.Point(284, 62)
        Me.numJméno.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numJméno.Name = "numJméno"
        Me.numJméno.Size = New System.Drawing.Size(60, 22)
        Me.numJméno.TabIndex = 20
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Location = New System.Drawing.Point(189, 63)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(201, 20)
        Me.KryptonLabel71.TabIndex = 21
        Me.KryptonLabel71.Values.Text = "Příprava jména:                           sek."
        '
        'numClear
        '
        Me.numClear.Location = New System.Drawing.Point(302, 118)
        Me.numClear.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numClear.Name = "numClear"
        Me.numClear.Size = New System.Drawing.Size(45, 22)
        Me.numClear.TabIndex = 24
        '
        'numHeslo
        '
        Me.numHeslo.Location = New System.Drawing.Point(284, 90)
        Me.numHeslo.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.numHeslo.Name = "numHeslo"
        Me.numHeslo.Size = New System.Drawing.Size(60, 22)
        Me.numHeslo.TabIndex = 25
        '
        'chbNašeptávání
        '
        Me.chbNašeptávání.Location = New System.Drawing.Point(298, 37)
        Me.chbNašeptávání.Name = "chbNašeptávání"
        Me.chbNašeptávání.Size = New System.Drawing.Size(70, 20)
        Me.chbNašeptávání.TabIndex = 16
        Me.chbNašeptávání.TabStop = False
        Me.chbNašeptávání.Values.Text = "Zapnuto"
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.Location = New System.Drawing.Point(5, 63)
        Me.KryptonLabel73.Name = "KryptonLabel73"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.KryptonLabel73.Size = New System.Drawing.Size(181, 20)
        Me.KryptonLabel73.TabIndex = 17
        Me.KryptonLabel73.Values.Text = "Vlastní načasování našeptávání:"
        Me.KryptonLabel74.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(273, 20)
        Me.KryptonLabel74.TabIndex = 15
        Me.KryptonLabel74.Values.Text = "Při našeptávání nezobrazovat přihlašovací údaje:"
        Me.KryptonLabel75.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel75.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(120, 29)
        Me.KryptonLabel75.TabIndex = 13
        Me.KryptonLabel75.Values.Text = "Našeptávání"
        Me.KryptonLabel76.Location = New System.Drawing.Point(189, 119)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(197, 20)
        Me.KryptonLabel76.TabIndex = 23
        Me.KryptonLabel76.Values.Text = "Uvolnění schránky:                   sek."
        Me.KryptonLabel72.Location = New System.Drawing.Point(189, 91)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(201, 20)
        Me.KryptonLabel72.TabIndex = 22
        Me.KryptonLabel72.Values.Text = "Příprava hesla:                           sek."
        Me.panSetZměny.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panSetZměny.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.panSetZměny.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.panSetZměny.Location = New System.Drawing.Point(8, 469)
        Me.panSetZměny.Name = "panSetZměny"
        '
        'panSetZměny.Panel
        '
        Me.panSetZměny.Panel.Controls.Add(Me.btnSetSave)
        Me.panSetZměny.Panel.Controls.Add(Me.KryptonLabel24)
        Me.panSetZměny.Size = New System.Drawing.Size(790, 39)
        Me.panSetZměny.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panSetZměny.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.panSetZměny.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.panSetZměny.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.panSetZměny.StateCommon.Border.Rounding = 4
        Me.panSetZměny.TabIndex = 14
        '
        'btnSetSave
        '
        Me.btnSetSave.Location = New System.Drawing.Point(669, 5)
        Me.btnSetSave.Name = "btnSetSave"
        Me.btnSetSave.Size = New System.Drawing.Size(112, 25)
        Me.btnSetSave.TabIndex = 0
        Me.btnSetSave.TabStop = False
        Me.btnSetSave.Values.Text = "Uložit změny"
        Me.btnSetSave.Visible = False
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel24.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(265, 29)
        Me.KryptonLabel24.TabIndex = 14
        Me.KryptonLabel24.Values.Text = "Stav nastavení: Žádné změny"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup1.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup1.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup1.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.numOpacity)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbHideToSysTray)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel19)
        Me.KryptonGroup1.Panel.Controls.Add(Me.chbInTask)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonGroup1.Size = New System.Drawing.Size(790, 150)
        Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup1.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup1.StateCommon.Border.Rounding = 4
        Me.KryptonGroup1.TabIndex = 12
        '
        'numOpacity
        '
        Me.numOpacity.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonNavigator
        Me.numOpacity.DrawBackground = True
        Me.numOpacity.Location = New System.Drawing.Point(141, 38)
        Me.numOpacity.Maximum = 100
        Me.numOpacity.Minimum = 25
        Me.numOpacity.Name = "numOpacity"
        Me.numOpacity.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.numOpacity.Size = New System.Drawing.Size(214, 20)
        Me.numOpacity.TabIndex = 24
        Me.numOpacity.TabStop = False
        Me.numOpacity.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.numOpacity.Value = 100
        '
        'chbOnTop
        '
        Me.chbOnTop.Location = New System.Drawing.Point(185, 64)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 0
        Me.chbOnTop.TabStop = False
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'chbHideToSysTray
        '
        Me.chbHideToSysTray.Location = New System.Drawing.Point(233, 116)
        Me.chbHideToSysTray.Name = "chbHideToSysTray"
        Me.chbHideToSysTray.Size = New System.Drawing.Size(70, 20)
        Me.chbHideToSysTray.TabIndex = 2
        Me.chbHideToSysTray.TabStop = False
        Me.chbHideToSysTray.Values.Text = "Zapnuto"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(12, 116)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(215, 20)
        Me.KryptonLabel19.TabIndex = 21
        Me.KryptonLabel19.Values.Text = "Minimalizovat do oznamovací oblasti:"
        '
        'chbInTask
        '
        Me.chbInTask.Checked = True
        Me.chbInTask.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chbInTask.Location = New System.Drawing.Point(189, 90)
        Me.chbInTask.Name = "chbInTask"
        Me.chbInTask.Size = New System.Drawing.Size(70, 20)
        Me.chbInTask.TabIndex = 1
        Me.chbInTask.TabStop = False
        Me.chbInTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(12, 90)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(171, 20)
        Me.KryptonLabel21.TabIndex = 19
        Me.KryptonLabel21.Values.Text = "Zobrazení na hlavním panelu:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(12, 64)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLabel22.TabIndex = 17
        Me.KryptonLabel22.Values.Text = "Zobrazení okna vždy nahoře:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(125, 20)
        Me.KryptonLabel23.TabIndex = 15
        Me.KryptonLabel23.Values.Text = "Neprůhlednost okna:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel20.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(142, 29)
        Me.KryptonLabel20.TabIndex = 13
        Me.KryptonLabel20.Values.Text = "Možnosti okna"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel18.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(191, 29)
        Me.KryptonLabel18.TabIndex = 10
        Me.KryptonLabel18.Values.Text = "Nastavení programu"
        '
        'TabAbout
        '
        Me.TabAbout.Controls.Add(Me.KryptonGroup8)
        Me.TabAbout.Controls.Add(Me.PictureBox5)
        Me.TabAbout.Controls.Add(Me.KryptonGroup9)
        Me.TabAbout.Controls.Add(Me.KryptonLabel30)
        Me.TabAbout.Image = CType(resources.GetObject("TabAbout.Image"), System.Drawing.Image)
        Me.TabAbout.Name = "TabAbout"
        Me.TabAbout.Size = New System.Drawing.Size(804, 565)
        '
        'KryptonGroup8
        '
        Me.KryptonGroup8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup8.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup8.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup8.Location = New System.Drawing.Point(8, 178)
        Me.KryptonGroup8.Name = "KryptonGroup8"
        '
        'KryptonGroup8.Panel
        '
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton2)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonButton3)
        Me.KryptonGroup8.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroup8.Size = New System.Drawing.Size(793, 137)
        Me.KryptonGroup8.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup8.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup8.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup8.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup8.StateCommon.Border.Rounding = 4
        Me.KryptonGroup8.TabIndex = 16
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(620, 102)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(164, 25)
        Me.KryptonButton2.TabIndex = 10
        Me.KryptonButton2.TabStop = False
        Me.KryptonButton2.Values.Text = "Zaslat email autorovi"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(10, 91)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(558, 36)
        Me.KryptonLabel28.TabIndex = 9
        Me.KryptonLabel28.Values.Text = "Pokud máte jakékoli připomínky, nápady či problémy s programem, prosím kontaktujte" & _
            " mě na mailu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "autor@mail.example. Kliknutím na tlačítko ""Zaslat email autorovi"" se otevře " & _
            "výchozí mailový klient"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(10, 38)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(476, 20)
        Me.KryptonLabel29.TabIndex = 8
        Me.KryptonLabel29.Values.Text = "Navštivte domovskou stránku raldaTro! programů a objevte další zajímavé programy..."
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(620, 38)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(164, 25)
        Me.KryptonButton3.TabIndex = 6
        Me.KryptonButton3.TabStop = False
        Me.KryptonButton3.Values.Text = "Přejít na web programu"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel31.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(148, 29)
        Me.KryptonLabel31.TabIndex = 5
        Me.KryptonLabel31.Values.Text = "Program online"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(630, 319)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(170, 256)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 20
        Me.PictureBox5.TabStop = False
        '
        'KryptonGroup9
        '
        Me.KryptonGroup9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroup9.GroupBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GroupCustom1
        Me.KryptonGroup9.GroupBorderStyle = ComponentFactory.Krypton.Toolkit.PaletteBorderStyle.HeaderCustom2
        Me.KryptonGroup9.Location = New System.Drawing.Point(8, 45)
        Me.KryptonGroup9.Name = "KryptonGroup9"
        '
        'KryptonGroup9.Panel
        '
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonPanel2)
        Me.KryptonGroup9.Panel.Controls.Add(Me.KryptonLabel27)
        Me.KryptonGroup9.Size = New System.Drawing.Size(793, 127)
        Me.KryptonGroup9.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup9.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.KryptonGroup9.StateCommon.Back.ColorStyle = ComponentFactory.Krypton.Toolkit.PaletteColorStyle.Solid
        Me.KryptonGroup9.StateCommon.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonGroup9.StateCommon.Border.Rounding = 4
        Me.KryptonGroup9.TabIndex = 15
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(220, 34)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(95, 84)
        Me.KryptonLabel25.TabIndex = 13
        Me.KryptonLabel25.Values.Text = "Gold! PassCage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1.2.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "026-RTW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "11.3.2011" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5.4.4"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(110, 34)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(104, 84)
        Me.KryptonLabel26.TabIndex = 12
        Me.KryptonLabel26.Values.Text = "Název programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze programu:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sestavení:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Datum uvolnění:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verze GUI:"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(101, 115)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.KryptonPanel2.StateCommon.Image = CType(resources.GetObject("KryptonPanel2.StateCommon.Image"), System.Drawing.Image)
        Me.KryptonPanel2.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.TileFlipXY
        Me.KryptonPanel2.TabIndex = 11
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel27.Location = New System.Drawing.Point(110, 3)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(164, 29)
        Me.KryptonLabel27.TabIndex = 10
        Me.KryptonLabel27.Values.Text = "Informace o verzi"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitlePanel
        Me.KryptonLabel30.Location = New System.Drawing.Point(10, 10)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(119, 29)
        Me.KryptonLabel30.TabIndex = 14
        Me.KryptonLabel30.Values.Text = "O programu"
        '
        'KryptonPalette1
        '
        Me.KryptonPalette1.ButtonStyles.ButtonStandalone.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        '
        'timActZapisovaniAktivace
        '
        Me.timActZapisovaniAktivace.Interval = 1500
        '
        'timKontrolaAktualizace
        '
        Me.timKontrolaAktualizace.Enabled = True
        Me.timKontrolaAktualizace.Interval = 1500
        '
        'timZápisJumplistu
        '
        Me.timZápisJumplistu.Interval = 30000
        '
        'niNotify
        '
        Me.niNotify.Icon = CType(resources.GetObject("niNotify.Icon"), System.Drawing.Icon)
        Me.niNotify.Text = "Gold! PassCage"
        '
        'timNašeptávání
        '
        Me.timNašeptávání.Interval = 1000
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Gold! PassCage soubor (*.gpc)|*.gpc"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 573)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(875, 611)
        Me.MinimumSize = New System.Drawing.Size(875, 611)
        Me.Name = "Form1"
        Me.StateInactive.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.Text = "Gold! PassCage 1.2.1"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.TabHome.ResumeLayout(False)
        Me.TabHome.PerformLayout()
        Me.KryptonGroup20.Panel.ResumeLayout(False)
        Me.KryptonGroup20.Panel.PerformLayout()
        CType(Me.KryptonGroup20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup20.ResumeLayout(False)
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.Panel.ResumeLayout(False)
        Me.KryptonGroup4.Panel.PerformLayout()
        CType(Me.KryptonGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup4.ResumeLayout(False)
        Me.panAktiv.Panel.ResumeLayout(False)
        Me.panAktiv.Panel.PerformLayout()
        CType(Me.panAktiv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktiv.ResumeLayout(False)
        CType(Me.ProgressBar1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.Panel.ResumeLayout(False)
        Me.panAktual.Panel.PerformLayout()
        CType(Me.panAktual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panAktual.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.panDelete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panDelete.ResumeLayout(False)
        Me.panDelete.PerformLayout()
        CType(Me.panPass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panPass.ResumeLayout(False)
        Me.panPass.PerformLayout()
        CType(Me.panWrite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panWrite.ResumeLayout(False)
        Me.panWrite.PerformLayout()
        CType(Me.panZněnaHesla, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panZněnaHesla.ResumeLayout(False)
        Me.panZněnaHesla.PerformLayout()
        Me.KryptonGroup15.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup15.ResumeLayout(False)
        Me.KryptonGroup24.Panel.ResumeLayout(False)
        Me.KryptonGroup24.Panel.PerformLayout()
        CType(Me.KryptonGroup24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup24.ResumeLayout(False)
        Me.KryptonGroup19.Panel.ResumeLayout(False)
        Me.KryptonGroup19.Panel.PerformLayout()
        CType(Me.KryptonGroup19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup19.ResumeLayout(False)
        Me.KryptonGroup18.Panel.ResumeLayout(False)
        Me.KryptonGroup18.Panel.PerformLayout()
        CType(Me.KryptonGroup18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup18.ResumeLayout(False)
        Me.KryptonGroup17.Panel.ResumeLayout(False)
        Me.KryptonGroup17.Panel.PerformLayout()
        CType(Me.KryptonGroup17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup17.ResumeLayout(False)
        Me.KryptonGroup16.Panel.ResumeLayout(False)
        Me.KryptonGroup16.Panel.PerformLayout()
        CType(Me.KryptonGroup16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup16.ResumeLayout(False)
        Me.KryptonGroup13.Panel.ResumeLayout(False)
        Me.KryptonGroup13.Panel.PerformLayout()
        CType(Me.KryptonGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup13.ResumeLayout(False)
        Me.KryptonGroup12.Panel.ResumeLayout(False)
        Me.KryptonGroup12.Panel.PerformLayout()
        CType(Me.KryptonGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup12.ResumeLayout(False)
        CType(Me.pbPassStrongEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.Panel.ResumeLayout(False)
        Me.KryptonGroup11.Panel.PerformLayout()
        CType(Me.KryptonGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup11.ResumeLayout(False)
        CType(Me.pbPassStrong.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.Panel.ResumeLayout(False)
        Me.KryptonGroup10.Panel.PerformLayout()
        CType(Me.KryptonGroup10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup10.ResumeLayout(False)
        Me.KryptonGroup14.Panel.ResumeLayout(False)
        Me.KryptonGroup14.Panel.PerformLayout()
        CType(Me.KryptonGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup14.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup22.Panel.ResumeLayout(False)
        Me.KryptonGroup22.Panel.PerformLayout()
        CType(Me.KryptonGroup22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup22.ResumeLayout(False)
        Me.KryptonGroup23.Panel.ResumeLayout(False)
        Me.KryptonGroup23.Panel.PerformLayout()
        CType(Me.KryptonGroup23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup23.ResumeLayout(False)
        Me.TabActivation.ResumeLayout(False)
        Me.TabActivation.PerformLayout()
        Me.KryptonGroup5.Panel.ResumeLayout(False)
        Me.KryptonGroup5.Panel.PerformLayout()
        CType(Me.KryptonGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup5.ResumeLayout(False)
        Me.KryptonGroup6.Panel.ResumeLayout(False)
        Me.KryptonGroup6.Panel.PerformLayout()
        CType(Me.KryptonGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup6.ResumeLayout(False)
        Me.KryptonGroup7.Panel.ResumeLayout(False)
        Me.KryptonGroup7.Panel.PerformLayout()
        CType(Me.KryptonGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup7.ResumeLayout(False)
        Me.PanActZadávání.Panel.ResumeLayout(False)
        Me.PanActZadávání.Panel.PerformLayout()
        CType(Me.PanActZadávání, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanActZadávání.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSettings.ResumeLayout(False)
        Me.TabSettings.PerformLayout()
        Me.KryptonGroup21.Panel.ResumeLayout(False)
        Me.KryptonGroup21.Panel.PerformLayout()
        CType(Me.KryptonGroup21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup21.ResumeLayout(False)
        Me.KryptonGroup3.Panel.ResumeLayout(False)
        Me.KryptonGroup3.Panel.PerformLayout()
        CType(Me.KryptonGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup3.ResumeLayout(False)
        Me.panSetZměny.Panel.ResumeLayout(False)
        Me.panSetZměny.Panel.PerformLayout()
        CType(Me.panSetZměny, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panSetZměny.ResumeLayout(False)
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        Me.KryptonGroup1.Panel.PerformLayout()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.TabAbout.ResumeLayout(False)
        Me.TabAbout.PerformLayout()
        Me.KryptonGroup8.Panel.ResumeLayout(False)
        Me.KryptonGroup8.Panel.PerformLayout()
        CType(Me.KryptonGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup8.ResumeLayout(False)
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.Panel.ResumeLayout(False)
        Me.KryptonGroup9.Panel.PerformLayout()
        CType(Me.KryptonGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup9.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
