<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Kalkulator
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label_casovapasma_tokio2 As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_sydney2 As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_newyork2 As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_londyn2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is the Windows Forms Timer, so its Tick runs on the UI thread. The handler can update
    ''' the clock labels directly without Invoke, but a slow handler freezes the form while it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The Sydney, New York and London labels are rewritten with the current time in their zone on
    ''' load and on every Timer1 tick.
    ''' </summary>
    Friend WithEvents Label_casovapasma_sydney As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_newyork As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_londyn As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    ''' <summary>
    ''' Any code that writes a computed amount into this field or its twin just below must keep it
    ''' within Minimum..Maximum or the assignment throws.
    ''' </summary>
    Friend WithEvents NumericUpDown_vypocet_risku_velikostuctu As NumericUpDown
    Friend WithEvents Label_vypocet_risku_mena3 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents NumericUpDown_vypocet_risku_velikostuctu_sec As NumericUpDown
    Friend WithEvents Button_vypocet_risku_copy_sec As Button
    Friend WithEvents Label_vypocet_risku_mena4 As Label
    ''' <summary>
    ''' Holds the risk amount for the second account size, filled by vypocet_risku with the same
    ''' percentage as the primary amount.
    ''' </summary>
    Friend WithEvents TextBox_vypocet_risku_riskcastka_sec As TextBox
    Friend WithEvents GroupBox_vypocet_risku_velikostuctu_sec As GroupBox
    Friend WithEvents CheckBox_vypocet_risku_velikostuctu_sec As CheckBox

    ''' <summary>
    ''' Fills every currency label with one value, seeds the calculators from the stored account
    ''' balance and trade counts, and lists the instruments in the grid. The calculation calls at
    ''' the end matter because the handlers only react to later changes. Without them, the result
    ''' boxes stay empty until the user touches an input.
    ''' </summary>
    Private Sub Kalkulator_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim mena As String = funkce.Mena_value(Nothing)
        For Each popisek As Label In {Label_vypocet_risku_mena, Label_vypocet_risku_mena2, Label_vypocet_risku_mena3, Label_vypocet_risku_mena4,
                                      Label_prevod_R_mena, Label_prevod_R_mena2, Label_prevod_R_mena3, Label_prevod_R_mena4, Label50}
            popisek.Text = mena
        Next
        With NumericUpDown_vypocet_risku_velikostuctu
            ' Clamped into the control's range so that a balance outside it shows as the nearest
            ' limit instead of throwing. For example, a balance above Maximum shows Maximum.
            .Value = Math.Min(Math.Max(CDec(stav_uctu), .Minimum), .Maximum)
        End With
        ' Each assignment that changes a count raises ValueChanged, which recomputes the win rate
        ' before the explicit calls below.
        NumericUpDown_kelly_pocet_ziskovych_obchodu.Value = CDec(ziskove_obchody)
        NumericUpDown_kelly_pocet_ztratovych_obchodu.Value = CDec(ztratove_obchody)
        ' Each instrument except the "Vše" entry becomes a row with its name in the first cell.
        ' The second cell, read as a rate by DataGridView1_Click, starts empty.
        For Each polozka As Object In Main.ComboBox_instrumenty.Items
            If polozka.ToString <> "Vše" Then DataGridView1.Rows.Add(polozka)
        Next
        vypocet_risku()
        vypocet_rrr()
        prevod_R()
        vypocet_uspesnosti()
        vypocet_kelly()
        vypocet_pivotu()
        vypocet_gann()
        vypocet_lotu()
        zobrazit_casy()
    End Sub

    'Čísla se čtou jako v deníku: s čárkou i s tečkou
    Private Function cislo(text As String) As Double
        ' Commas become dots before Val, which reads only dots, stops at the first character it
        ' cannot use and gives 0 when nothing is numeric. For example, "12,5" gives 12.5 and an
        ' empty box gives 0.
        Return Val(Replace(text, ",", "."))
    End Function

    'Text vybrané položky (Text comboboxu může být v SelectedIndexChanged ještě starý)
    Private Function text_vyberu(combo As ComboBox) As String
        ' SelectedItem is preferred, and the typed Text is used only when nothing is selected, so
        ' a value typed into an editable combo still counts.
        Return CStr(If(combo.SelectedItem, combo.Text))
    End Function

    ''' <summary>
    ''' Copies the result box paired with the clicked "C" button. The lookup table holds exactly the
    ''' buttons in the Handles list, so every sender is found.
    ''' </summary>
    Private Sub Kopirovat_Click(sender As Object, e As EventArgs) Handles Button_vypocet_risku_copy.Click, Button_copy.Click, Button_copy2.Click,
            Button_copy3.Click, Button_copy4.Click, Button_prevod_R_copy1.Click, Button_prevod_R_copy2.Click, Button1_kelly.Click,
            Button1_pivot.Click, Button2_pivot.Click, Button3_pivot.Click, Button4_pivot.Click, Button5_pivot.Click, Button6_pivot.Click,
            Button7_pivot.Click, Button_gann_copy.Click, Button_BG_copy1.Click, Button_BG_copy2.Click, Button_BG_copy3.Click,
            Button_BG_copy4.Click, Button_BG_copy5.Click, Button_BG_copy1_2.Click, Button_BG_copy2_2.Click, Button_BG_copy3_2.Click,
            Button_BG_copy4_2.Click, Button_BG_copy5_2.Click, Button_ps_copy.Click
        'Každé tlačítko "C" kopíruje pole vedle sebe
        Dim pole As New Dictionary(Of Object, TextBox) From {
            {Button_vypocet_risku_copy, TextBox_vypocet_risku_riskcastka}, {Button_copy, TextBox_vysledek}, {Button_copy2, TextBox_vysledek2},
            {Button_copy3, TextBox_vysledek3}, {Button_copy4, TextBox_vysledek4}, {Button_prevod_R_copy1, TextBox_prevod_R_vysledek1},
            {Button_prevod_R_copy2, TextBox_prevod_R_vysledek2}, {Button1_kelly, TextBox2_kelly}, {Button1_pivot, TextBox_pivot_R3},
            {Button2_pivot, TextBox_pivot_R2}, {Button3_pivot, TextBox_pivot_R1}, {Button4_pivot, TextBox_pivot_pivot},
            {Button5_pivot, TextBox_pivot_S1}, {Button6_pivot, TextBox_pivot_S2}, {Button7_pivot, TextBox_pivot_S3}, {Button_gann_copy, TextBox3},
            {Button_BG_copy1, TextBox_BG1}, {Button_BG_copy2, TextBox_BG2}, {Button_BG_copy3, TextBox_BG3}, {Button_BG_copy4, TextBox_BG4},
            {Button_BG_copy5, TextBox_BG5}, {Button_BG_copy1_2, TextBox_BG1_2}, {Button_BG_copy2_2, TextBox_BG2_2},
            {Button_BG_copy3_2, TextBox_BG3_2}, {Button_BG_copy4_2, TextBox_BG4_2}, {Button_BG_copy5_2, TextBox_BG5_2},
            {Button_ps_copy, TextBox_ps_Lot}}
        ' Empty text is skipped because Clipboard.SetText throws on an empty string.
        If pole(sender).Text <> "" Then Clipboard.SetText(pole(sender).Text)
    End Sub

    'Výpočet risku
    Private Sub ComboBox_vypocet_risku_riskovane_procento_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_vypocet_risku_riskovane_procento.SelectedIndexChanged
        vypocet_risku()
    End Sub

    Private Sub vypocet_risku()
        ' Both account sizes share this percentage. Example: an account of 10000 with "1,5"
        ' selected gives 150 as the risk amount.
        Dim procento As Double = cislo(text_vyberu(ComboBox_vypocet_risku_riskovane_procento))
        TextBox_vypocet_risku_riskcastka.Text = Math.Round(NumericUpDown_vypocet_risku_velikostuctu.Value * procento / 100, 2)
        TextBox_vypocet_risku_riskcastka_sec.Text = Math.Round(NumericUpDown_vypocet_risku_velikostuctu_sec.Value * procento / 100, 2)
    End Sub

    'RRR: zaškrtnutá cena se počítá z ostatních dvou
    Private Sub RadioButton_rrr_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_otevreni.CheckedChanged, RadioButton_sl.CheckedChanged, RadioButton_tp.CheckedChanged
        vypocet_rrr()
    End Sub

    ''' <summary>
    ''' The checked radio button names the unknown price: its box is disabled and the other two are
    ''' read. The four result boxes get the ratios 1:2 to 1:5, with n running from 2 to 5.
    ''' </summary>
    Private Sub vypocet_rrr()
        TextBox_TP.Enabled = Not RadioButton_tp.Checked
        TextBox_SL.Enabled = Not RadioButton_sl.Checked
        TextBox_BE.Enabled = Not RadioButton_otevreni.Checked
        Dim tp As Double = cislo(TextBox_TP.Text), sl As Double = cislo(TextBox_SL.Text), otevreni As Double = cislo(TextBox_BE.Text)
        Dim vysledky() As TextBox = {TextBox_vysledek, TextBox_vysledek2, TextBox_vysledek3, TextBox_vysledek4}
        For i As Integer = 0 To 3
            Dim n As Integer = i + 2
            Dim vysledek As Double
            If RadioButton_tp.Checked Then
                ' TP sits n stop distances beyond the entry. Entry 1.1000, SL 1.0950 and n 2 give
                ' 1.1100; a trade with the SL above the entry comes out below it.
                vysledek = otevreni + n * (otevreni - sl)
            ElseIf RadioButton_sl.Checked Then
                ' SL sits one n-th of the target distance on the other side of the entry. Entry
                ' 1.1000, TP 1.1100 and n 2 give 1.0950.
                vysledek = otevreni - (tp - otevreni) / n
            Else
                ' Solves TP - entry = n * (entry - SL) for the entry. TP 1.1100, SL 1.0950 and n 2
                ' give (1.11 + 2.19) / 3 = 1.1000.
                vysledek = (tp + n * sl) / (n + 1)
            End If
            ' The rounded Double is turned into text with the current culture's separator, which
            ' cislo reads back either way.
            vysledky(i).Text = Math.Round(vysledek, 5)
        Next
    End Sub

    'Převod R
    Private Sub NumericUpDown_prevod_R_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_prevod_R_castka.ValueChanged, NumericUpDown_prevod_R_jednoR.ValueChanged, NumericUpDown_prevod_R_pocetR.ValueChanged
        prevod_R()
    End Sub

    Private Sub prevod_R()
        ' Converts R counts to money and money to R. With 1R at 200, 3R gives 600 and an amount of
        ' 500 gives 2.5. The second result is guarded because Decimal division by zero throws.
        Dim jednoR As Decimal = NumericUpDown_prevod_R_jednoR.Value
        TextBox_prevod_R_vysledek1.Text = Math.Round(CDbl(NumericUpDown_prevod_R_pocetR.Value * jednoR), 2)
        TextBox_prevod_R_vysledek2.Text = If(jednoR = 0, "", CStr(Math.Round(CDbl(NumericUpDown_prevod_R_castka.Value / jednoR), 2)))
    End Sub

    'Kelly
    Private Sub NumericUpDown_kelly_pocet_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_kelly_pocet_ziskovych_obchodu.ValueChanged, NumericUpDown_kelly_pocet_ztratovych_obchodu.ValueChanged
        vypocet_uspesnosti()
    End Sub

    Private Sub vypocet_uspesnosti()
        ' Win rate in percent from the trade counts: 6 wins and 4 losses give 60. With no trades,
        ' the previous value is kept. Setting the value raises ValueChanged, which runs
        ' vypocet_kelly.
        Dim obchody As Decimal = NumericUpDown_kelly_pocet_ziskovych_obchodu.Value + NumericUpDown_kelly_pocet_ztratovych_obchodu.Value
        If obchody > 0 Then NumericUpDown_kelly_uspesnost.Value = Math.Round(NumericUpDown_kelly_pocet_ziskovych_obchodu.Value / obchody * 100, 2)
    End Sub

    Private Sub NumericUpDown_kelly_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_kelly_uspesnost.ValueChanged, NumericUpDown_kelly_prumerneRRR.ValueChanged
        vypocet_kelly()
    End Sub

    ''' <summary>
    ''' Kelly fraction W - (1 - W) / R as a percentage. A win rate of 60 and an average RRR of 2
    ''' give 0.6 - 0.4 / 2 = 0.4, shown as 40. The result can be negative, and an RRR of 0 blanks
    ''' the box instead of dividing.
    ''' </summary>
    Private Sub vypocet_kelly()
        Dim uspesnost As Decimal = NumericUpDown_kelly_uspesnost.Value / 100
        Dim rrr As Decimal = NumericUpDown_kelly_prumerneRRR.Value
        TextBox2_kelly.Text = If(rrr = 0, "", CStr(Math.Round(CDbl((uspesnost - (1 - uspesnost) / rrr) * 100), 2)))
    End Sub

    'Pivoty
    Private Sub RadioButton_pivot_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton_pivot_standard.CheckedChanged, RadioButton_pivot_woodies.CheckedChanged,
            RadioButton_pivot_fibonacci.CheckedChanged, RadioButton_pivot_camarilla.CheckedChanged, RadioButton_pivot_demarks.CheckedChanged
        vypocet_pivotu()
    End Sub

    Private Sub vypocet_pivotu()
        Dim h As Double = cislo(TextBox_pivot_high.Text), l As Double = cislo(TextBox_pivot_low.Text), c As Double = cislo(TextBox_pivot_close.Text)
        ' Woodie weights the close twice; every other method starts from the plain average of the
        ' three prices, and DeMark replaces p below.
        Dim p As Double = If(RadioButton_pivot_woodies.Checked, (h + l + 2 * c) / 4, (h + l + c) / 3)
        Dim r(2), s(2) As Double
        If RadioButton_pivot_standard.Checked Or RadioButton_pivot_woodies.Checked Then
            ' Standard and Woodie share these levels. With high 110, low 90 and close 100, the
            ' pivot is 100, R1 to R3 are 110, 120 and 130, and S1 to S3 are 90, 80 and 70.
            r = {2 * p - l, p + (h - l), h + 2 * (p - l)}
            s = {2 * p - h, p - (h - l), l - 2 * (h - p)}
        ElseIf RadioButton_pivot_demarks.Checked Then
            Dim o As Double = cislo(TextBox_pivot_open.Text)
            ' DeMark picks the weighting by comparing the close with the open: a lower close
            ' doubles the low, a higher close doubles the high, and an equal close doubles the
            ' close. Only R1 and S1 exist, so the other levels are NaN and are later shown blank.
            Dim x As Double = If(c < o, h + 2 * l + c, If(c > o, 2 * h + l + c, h + l + 2 * c))
            p = x / 4
            r = {x / 2 - l, Double.NaN, Double.NaN}
            s = {x / 2 - h, Double.NaN, Double.NaN}
        Else
            'Fibonacci od pivotu, Camarilla od close
            Dim zaklad As Double = If(RadioButton_pivot_camarilla.Checked, c, p)
            Dim koeficienty() As Double = If(RadioButton_pivot_camarilla.Checked, New Double() {1.1 / 12, 1.1 / 6, 1.1 / 4}, New Double() {0.382, 0.618, 1})
            For i As Integer = 0 To 2
                r(i) = zaklad + koeficienty(i) * (h - l)
                s(i) = zaklad - koeficienty(i) * (h - l)
            Next
        End If
        ' The two arrays are aligned by index, so a new level must be added to both at the same
        ' position.
        Dim pole() As TextBox = {TextBox_pivot_R1, TextBox_pivot_R2, TextBox_pivot_R3, TextBox_pivot_S1, TextBox_pivot_S2, TextBox_pivot_S3, TextBox_pivot_pivot}
        Dim hodnoty() As Double = {r(0), r(1), r(2), s(0), s(1), s(2), p}
        For i As Integer = 0 To 6
            pole(i).Text = If(Double.IsNaN(hodnoty(i)), "", CStr(Math.Round(hodnoty(i), 5)))
        Next
    End Sub

    'Gann Swing
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        vypocet_gann()
    End Sub

    Private Sub vypocet_gann()
        Dim prvni As Double = cislo(TextBox1.Text)
        ' Places a point between the two prices at the fraction 1 / divisor chosen in ComboBox1:
        ' 100 and 120 with divisor 4 give 105. A divisor read as 0 does not throw, because Double
        ' division by zero gives infinity or NaN.
        TextBox3.Text = Math.Round(prvni + (cislo(TextBox2.Text) - prvni) / cislo(text_vyberu(ComboBox1)), 5)
    End Sub

    'BunnyGirl: smer 1 = nákup (▲), -1 = prodej (▼)
    Private Sub Button_BG_UP_Click(sender As Object, e As EventArgs) Handles Button_BG_UP.Click
        vypocet_bunnygirl(1, False)
    End Sub

    Private Sub Button_BG_DOWN_Click(sender As Object, e As EventArgs) Handles Button_BG_DOWN.Click
        vypocet_bunnygirl(-1, False)
    End Sub

    Private Sub Button_BG_UP_2_Click(sender As Object, e As EventArgs) Handles Button_BG_UP_2.Click
        vypocet_bunnygirl(1, True)
    End Sub

    Private Sub Button_BG_DOWN_2_Click(sender As Object, e As EventArgs) Handles Button_BG_DOWN_2.Click
        vypocet_bunnygirl(-1, True)
    End Sub

    ''' <summary>
    ''' Builds the order price from the crossing price moved by pet plus the spread in the trade
    ''' direction, then the stop and three targets at fixed offsets from it. Every offset is
    ''' multiplied by smer, so the levels for a sale mirror those for a purchase.
    ''' </summary>
    Private Sub vypocet_bunnygirl(smer As Integer, druha_zalozka As Boolean)
        ' The flag picks which tab's controls are read and written, so both tabs share one
        ' calculation.
        Dim prekrizeni As Double = If(druha_zalozka, NumericUpDown_BG_Prekrizeni_2, NumericUpDown_BG_Prekrizeni).Value
        Dim spread As Double = If(druha_zalozka, NumericUpDown_BG_SP_2, NumericUpDown_BG_SP).Value
        Dim pole() As TextBox = If(druha_zalozka, {TextBox_BG1_2, TextBox_BG2_2, TextBox_BG3_2, TextBox_BG4_2, TextBox_BG5_2}, {TextBox_BG1, TextBox_BG2, TextBox_BG3, TextBox_BG4, TextBox_BG5})
        Dim pokyn As Double = prekrizeni + smer * (pet + spread)
        'Pokyn, SL, TP1..3 jako posun od pokynu
        Dim posuny() As Double = {0, -If(druha_zalozka, tricet, dvacetpet), dvacet, ctyricet, sedesat}
        For i As Integer = 0 To 4
            pole(i).Text = Math.Round(pokyn + smer * posuny(i), 5)
        Next
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://journal-help.example/napoveda/bunnygirl")
    End Sub

    'Position sizing
    Private Sub ComboBox_ps_instrument_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox_ps_instrument.SelectedIndexChanged
        ' Selecting Forex sets the contract size to 100000, which raises ValueChanged and
        ' recomputes the lot. Other choices leave the size as it is.
        If CStr(ComboBox_ps_instrument.SelectedItem) = "Forex" Then NumericUpDown_ps_pocet_kontraktu.Value = 100000
    End Sub

    Private Sub DataGridView1_Click(sender As Object, e As EventArgs) Handles DataGridView1.Click
        'Kurz se převezme, jen když ho řádek má; jinak se vyplní ručně
        If DataGridView1.CurrentRow IsNot Nothing AndAlso CStr(DataGridView1.CurrentRow.Cells(1).Value) <> "" Then
            NumericUpDown_ps_kurz.Value = CDec(cislo(CStr(DataGridView1.CurrentRow.Cells(1).Value)))
        End If
    End Sub

    Private Sub NumericUpDown_ps_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_ps_kurz.ValueChanged, NumericUpDown_ps_pocet_kontraktu.ValueChanged,
            NumericUpDown_ps_risk.ValueChanged, NumericUpDown_ps_sl.ValueChanged, NumericUpDown_ps_vstup.ValueChanged
        vypocet_lotu()
    End Sub

    Private Sub vypocet_lotu()
        ' Lot = risk / (stop distance * contract size * rate). Risk 100, entry 1.1000, SL 1.0950,
        ' 100000 contracts and rate 1 give 100 / 500 = 0.2. Abs makes the trade direction
        ' irrelevant, and a zero denominator blanks the box because Decimal division by zero
        ' throws.
        Dim jmenovatel As Decimal = Math.Abs(NumericUpDown_ps_vstup.Value - NumericUpDown_ps_sl.Value) * NumericUpDown_ps_pocet_kontraktu.Value * NumericUpDown_ps_kurz.Value
        TextBox_ps_Lot.Text = If(jmenovatel = 0, "", CStr(Math.Round(CDbl(NumericUpDown_ps_risk.Value / jmenovatel), 2)))
    End Sub

    'Časová pásma
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        zobrazit_casy()
    End Sub

    ''' <summary>
    ''' Also called from Load, so the labels are filled before the first tick.
    ''' </summary>
    Private Sub zobrazit_casy()
        Label_casovapasma_lokalnicas.Text = Date.Now.ToLongTimeString
        Label_casovapasma_tokio.Text = cas_v_pasmu("Tokyo Standard Time", "Asia/Tokyo")
        Label_casovapasma_sydney.Text = cas_v_pasmu("AUS Eastern Standard Time", "Australia/Sydney")
        Label_casovapasma_newyork.Text = cas_v_pasmu("Eastern Standard Time", "America/New_York")
        Label_casovapasma_londyn.Text = cas_v_pasmu("GMT Standard Time", "Europe/London")
    End Sub

    'Windows zná pásma pod svými názvy, Mono jen pod názvy IANA
    Private Function cas_v_pasmu(windows_nazev As String, iana_nazev As String) As String
        ' Tries the Windows zone ID first and falls back to the IANA one only when it is not
        ' found. ConvertTime then shifts the local clock time into that zone.
        Dim pasmo As TimeZoneInfo
        Try
            pasmo = TimeZoneInfo.FindSystemTimeZoneById(windows_nazev)
        Catch ex As TimeZoneNotFoundException
            pasmo = TimeZoneInfo.FindSystemTimeZoneById(iana_nazev)
        End Try
        Return TimeZoneInfo.ConvertTime(Date.Now, pasmo).ToLongTimeString
    End Function

    Private Sub CheckBox_vzdy_navrchu_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_vzdy_navrchu.CheckedChanged
        ' Mirrors the checkbox to TopMost, so the calculator stays above other windows while it is
        ' checked.
        Me.TopMost = CheckBox_vzdy_navrchu.Checked
    End Sub

End Class
