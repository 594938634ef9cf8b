Partial Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'POZNÁMKA: následující procedura je vyžadována Návrhářem formulářů Windows´
    'Může být upravována pomocí Návrháře formulářu Windows.  
    'Neupravujte ji pomocí editoru zdrojového kódu.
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
        Me.panSetZměny.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.KryptonGroup1.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.KryptonGroup8.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.KryptonGroup9.StateCommon.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
        Me.StateInactive.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.StateInactive.Header.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color1 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.Color2 = System.Drawing.Color.FromArgb(CType(CType(188, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.StateInactive.Header.Border.DrawBorders = CType(((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
                    Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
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
