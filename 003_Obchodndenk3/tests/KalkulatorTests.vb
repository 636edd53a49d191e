''' <summary>
''' The calculator window through its own handlers: inputs set as a user sets them, results read from its boxes.
''' </summary>
Public Class KalkulatorTests

    ''' <summary>
    ''' Show runs the form's Load, which fills its boxes from the journal's globals (currency,
    ''' balance, trade counts).
    ''' </summary>
    Private Shared Function Otevrit() As Kalkulator
        Dim f As New Kalkulator
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Reads boxes as numbers whatever decimal sign they show: commas become points for Val, which
    ''' ignores the culture, and an empty box gives 0.
    ''' </summary>
    Private Shared Function Hodnoty(ParamArray pole() As TextBox) As Double()
        Return pole.Select(Function(p) Val(Replace(p.Text, ",", "."))).ToArray()
    End Function

    <Fact>
    Public Sub NacteniARiskZeStavuUctu()
        ' Globals are set before the form opens, since its loading reads them.
        mena = "CZK" : stav_uctu = 10000 : ziskove_obchody = 3 : ztratove_obchody = 2
        Using f As Kalkulator = Otevrit()
            Assert.Equal("CZK", f.Label_vypocet_risku_mena2.Text)
            ' The default risk is 2 % of 10000, which is 200; index 0 of the percent list gives 1
            ' %, which is 100.
            Assert.Equal({200.0}, Hodnoty(f.TextBox_vypocet_risku_riskcastka))
            f.ComboBox_vypocet_risku_riskovane_procento.SelectedIndex = 0
            Assert.Equal({100.0}, Hodnoty(f.TextBox_vypocet_risku_riskcastka))
            Assert.Equal(2D, f.NumericUpDown_kelly_pocet_ztratovych_obchodu.Value)
            Assert.NotEqual("Čas", f.Label_casovapasma_tokio.Text)
        End Using
        ' A negative balance must appear as 0 in the account-size box.
        stav_uctu = -500
        Using f As Kalkulator = Otevrit()
            Assert.Equal(0D, f.NumericUpDown_vypocet_risku_velikostuctu.Value)
        End Using
        ' Reset so later tests see no balance.
        stav_uctu = 0
    End Sub

    <Fact>
    Public Sub RrrPocitaZaskrtnutouCenu()
        Using f As Kalkulator = Otevrit()
            Dim vysledky() As TextBox = {f.TextBox_vysledek, f.TextBox_vysledek2}
            f.TextBox_BE.Text = "1,1" : f.TextBox_SL.Text = "1.09"
            f.RadioButton_tp.Checked = True
            Assert.False(f.TextBox_TP.Enabled)
            ' Risk is 1,1 - 1,09 = 0,01; the two targets lie 2 and 3 times that above the entry,
            ' at 1,12 and 1,13.
            Assert.Equal({1.12, 1.13}, Hodnoty(vysledky))
            f.TextBox_SL.Text = "1,11"
            ' Toggled through another option so the TP handler runs again with the new SL.
            f.RadioButton_otevreni.Checked = True : f.RadioButton_tp.Checked = True
            ' An SL above the entry makes a short, so the targets lie 2 and 3 risks below: 1,08
            ' and 1,07.
            Assert.Equal({1.08, 1.07}, Hodnoty(vysledky))
            f.TextBox_TP.Text = "1,12"
            f.RadioButton_sl.Checked = True
            ' With entry 1,1 and TP 1,12, the SL comes out half the target distance below the
            ' entry.
            Assert.Equal({1.09}, Hodnoty(f.TextBox_vysledek))
            f.TextBox_SL.Text = "1,09"
            f.RadioButton_otevreni.Checked = True
            ' With SL 1,09 and TP 1,12, the entry comes out a third of the way from SL to TP.
            Assert.Equal({1.1}, Hodnoty(f.TextBox_vysledek))
        End Using
    End Sub

    <Fact>
    Public Sub PrevodR()
        Using f As Kalkulator = Otevrit()
            f.NumericUpDown_prevod_R_jednoR.Value = 100
            f.NumericUpDown_prevod_R_pocetR.Value = 2.5D
            f.NumericUpDown_prevod_R_castka.Value = -150
            ' With 1R = 100, 2,5 R is 250 and -150 is -1,5 R.
            Assert.Equal({250, -1.5}, Hodnoty(f.TextBox_prevod_R_vysledek1, f.TextBox_prevod_R_vysledek2))
        End Using
    End Sub

    <Fact>
    Public Sub Kelly()
        Using f As Kalkulator = Otevrit()
            f.NumericUpDown_kelly_pocet_ziskovych_obchodu.Value = 6
            f.NumericUpDown_kelly_pocet_ztratovych_obchodu.Value = 4
            f.NumericUpDown_kelly_prumerneRRR.Value = 2
            ' 6 wins of 10 trades is 60 %.
            Assert.Equal(60D, f.NumericUpDown_kelly_uspesnost.Value)
            ' Kelly: 0,6 - 0,4 / 2 = 0,4, shown as 40.
            Assert.Equal({40.0}, Hodnoty(f.TextBox2_kelly))
        End Using
    End Sub

    <Fact>
    Public Sub PivotyVsemiMetodami()
        Using f As Kalkulator = Otevrit()
            f.TextBox_pivot_high.Text = "1,2" : f.TextBox_pivot_low.Text = "1.1"
            'P, R1..R3, S1..S3; metoda se přepne tam a zpět, aby se pivoty přepočítaly
            Dim pivoty = Function(metoda As RadioButton, c As String, o As String)
                             f.TextBox_pivot_close.Text = c : f.TextBox_pivot_open.Text = o
                             f.RadioButton_pivot_fibonacci.Checked = True : metoda.Checked = True
                             Return Hodnoty(f.TextBox_pivot_pivot, f.TextBox_pivot_R1, f.TextBox_pivot_R2, f.TextBox_pivot_R3,
                                            f.TextBox_pivot_S1, f.TextBox_pivot_S2, f.TextBox_pivot_S3)
                         End Function
            ' Standard with H 1,2, L 1,1, C 1,15: P = 1,15, R1 = 2P - L = 1,2, S1 = 2P - H = 1,1,
            ' R2 = P + (H - L) = 1,25, and R3 = H + 2(P - L) = 1,3.
            Assert.Equal({1.15, 1.2, 1.25, 1.3, 1.1, 1.05, 1.0}, pivoty(f.RadioButton_pivot_standard, "1,15", ""))
            ' Woodie's weights the close twice: P = (1,2 + 1,1 + 2 × 1,18) / 4 = 1,165 and R1 = 2P
            ' - L = 1,23.
            Assert.Equal({1.165, 1.23, 1.265, 1.33, 1.13, 1.065, 1.03}, pivoty(f.RadioButton_pivot_woodies, "1,18", ""))
            ' Fibonacci adds 0,382, 0,618 and 1 times the range to P: R1 = 1,15 + 0,0382 = 1,1882.
            Assert.Equal({1.15, 1.1882, 1.2118, 1.25, 1.1118, 1.0882, 1.05}, pivoty(f.RadioButton_pivot_fibonacci, "1,15", ""))
            ' Camarilla builds on the close: R1 = C + 0,1 × 1,1 / 12 ≈ 1,15917.
            Assert.Equal({1.15, 1.15917, 1.16833, 1.1775, 1.14083, 1.13167, 1.1225}, pivoty(f.RadioButton_pivot_camarilla, "1,15", ""))
            ' DeMark with close below open: X = H + 2L + C = 4,55, P = X / 4 = 1,1375, R1 = X / 2
            ' - L = 1,175 and S1 = X / 2 - H = 1,075. The other boxes stay empty and read as 0.
            Assert.Equal({1.1375, 1.175, 0, 0, 1.075, 0, 0}, pivoty(f.RadioButton_pivot_demarks, "1,15", "1,16"))
            Assert.Equal("", f.TextBox_pivot_R2.Text)
            ' With close above open, X = 2H + L + C = 4,65, which gives P 1,1625, R1 1,225 and S1
            ' 1,125.
            Assert.Equal({1.1625, 1.225, 0, 0, 1.125, 0, 0}, pivoty(f.RadioButton_pivot_demarks, "1,15", "1,14"))
            ' With close equal to open, X = H + L + 2C = 4,6, which gives P 1,15, R1 1,2 and S1
            ' 1,1.
            Assert.Equal({1.15, 1.2, 0, 0, 1.1, 0, 0}, pivoty(f.RadioButton_pivot_demarks, "1,15", "1,15"))
        End Using
    End Sub

    <Fact>
    Public Sub GannSNasobnostiSCarkou()
        Using f As Kalkulator = Otevrit()
            f.TextBox1.Text = "1,1" : f.TextBox2.Text = "1.18"
            f.ComboBox1.SelectedIndex = 1
            Assert.Equal({1.11096}, Hodnoty(f.TextBox3))
        End Using
    End Sub

    <Fact>
    Public Sub BunnyGirlNaObouZalozkach()
        Using f As Kalkulator = Otevrit()
            f.TabControl1.SelectedTab = f.TabPage_BunnyGirl
            f.NumericUpDown_BG_Prekrizeni.Value = 1.1D
            f.Button_BG_UP.PerformClick()
            Dim prvni() As TextBox = {f.TextBox_BG1, f.TextBox_BG2, f.TextBox_BG3, f.TextBox_BG4, f.TextBox_BG5}
            ' Measured from the first level, the others lie 25 pips against it and 20, 40 and 60
            ' pips with it, the distances held in the form's fields.
            Assert.Equal({1.10066, 1.09816, 1.10266, 1.10466, 1.10666}, Hodnoty(prvni))
            f.Button_BG_DOWN.PerformClick()
            Assert.Equal({1.09934, 1.10184, 1.09734, 1.09534, 1.09334}, Hodnoty(prvni))
            f.TabControl_BG.SelectedTab = f.TabPage2
            f.NumericUpDown_BG_Prekrizeni_2.Value = 1.3D
            f.Button_BG_UP_2.PerformClick()
            ' The second tab uses 30 pips instead of 25 for the level against the direction:
            ' 1,30079 - 0,003 = 1,29779.
            Assert.Equal({1.30079, 1.29779, 1.30279, 1.30479, 1.30679},
                         Hodnoty(f.TextBox_BG1_2, f.TextBox_BG2_2, f.TextBox_BG3_2, f.TextBox_BG4_2, f.TextBox_BG5_2))
        End Using
    End Sub

    <Fact>
    Public Sub VelikostPozice()
        ' The calculator takes its instrument list from the main window's combo, skipping the
        ' first item.
        With Hlavni.ComboBox_instrumenty.Items
            .Clear()
            .AddRange({"Vše", "EURUSD", "DAX30"})
        End With
        Using f As Kalkulator = Otevrit()
            Assert.Equal({"EURUSD", "DAX30"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)))
            f.ComboBox_ps_instrument.SelectedItem = "Forex"
            ' Forex means 100000 units per lot.
            Assert.Equal(100000D, f.NumericUpDown_ps_pocet_kontraktu.Value)
            f.NumericUpDown_ps_vstup.Value = 1.1D : f.NumericUpDown_ps_sl.Value = 1.095D : f.NumericUpDown_ps_risk.Value = 100
            ' Risk 100 over a 0,005 stop is 100 / (0,005 × 100000) = 0,2 lot.
            Assert.Equal({0.2}, Hodnoty(f.TextBox_ps_Lot))
        End Using
    End Sub
End Class
