''' <summary>
''' A small database made by a test in a temp folder, opened through the journal's own Main window.
''' </summary>
Public Module Databaze

    Public ReadOnly Property Hlavni As Main
        Get
            Return Obchodní_deník_3.My.MyProject.Forms.Main
        End Get
    End Property

    ''' <summary>
    ''' Records: 1 EURUSD buy +100, 2 USDJPY sell -80, 3 deposit 1000, 4 deleted EURUSD +200,
    ''' 5 gbpusd sell +30. Account 10000 CZK. Extra lines go into the Settings section.
    ''' </summary>
    Public Function Vytvorit(ParamArray nastaveni As String()) As String
        Dim cesta As String = Path.Combine(Path.GetTempPath(), "od3_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(cesta)
        File.WriteAllText(Path.Combine(cesta, "Database.od3"),
            "[Settings]" & vbLf & "ID=5" & vbLf & "Mena=CZK" & vbLf & "Ucet=10000" & vbLf & String.Join(vbLf, nastaveni) & vbLf &
            "[1]" & vbLf & "Instrument=EURUSD" & vbLf & "TF=1 H" & vbLf & "Typpokynu=Buy" & vbLf & "SL=1,0950" & vbLf & "TP=1,1100" & vbLf &
            "Casotevreni=15.03.2024 10:00:00" & vbLf & "Cenaotevreni=1,1000" & vbLf & "Cenauzavreni=1,1060" & vbLf & "Lot=1" & vbLf &
            "Komise=-5" & vbLf & "Swap=-2" & vbLf & "Vyslednyzisk=100" & vbLf & "MFE=1,1080" & vbLf & "MAE=1,0980" & vbLf &
            "[2]" & vbLf & "Instrument=USDJPY" & vbLf & "TF=4 H" & vbLf & "Typpokynu=Sell" & vbLf & "SL=151" & vbLf & "TP=149" & vbLf &
            "Casotevreni=18.03.2024 09:00:00" & vbLf & "Cenaotevreni=150" & vbLf & "Cenauzavreni=150,5" & vbLf & "Lot=0,5" & vbLf &
            "Komise=-5" & vbLf & "Vyslednyzisk=-80" & vbLf & "MFE=149,9" & vbLf & "MAE=150,6" & vbLf &
            "[3]" & vbLf & "Typpokynu=Vklad" & vbLf & "Vyslednyzisk=1000" & vbLf &
            "[4]" & vbLf & "Instrument=EURUSD" & vbLf & "Typpokynu=Buy" & vbLf & "Vyslednyzisk=200" & vbLf & "Delete=1" & vbLf &
            "[5]" & vbLf & "Instrument=gbpusd" & vbLf & "TF=1 H" & vbLf & "Typpokynu=Sell" & vbLf & "Casotevreni=19.03.2024 14:00:00" & vbLf &
            "Cenaotevreni=1,2700" & vbLf & "Lot=2" & vbLf & "Vyslednyzisk=30" & vbLf & "MFE=1,2690" & vbLf & "MAE=1,2720" & vbLf)
        Return cesta
    End Function

    ''' <summary>
    ''' Opens the database the way Otevrit does.
    ''' </summary>
    Public Function Otevrit(cesta As String) As Main
        aktualni_database_cesta = cesta
        aktualni_databaze_nazev = Path.GetFileName(cesta)
        Hlavni.Nacist_databazi()
        Return Hlavni
    End Function

    ''' <summary>
    ''' IDs of the rows shown in the main grid, without the new-row line.
    ''' </summary>
    Public Function ZobrazeneRadky() As String()
        Return Hlavni.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso r.Visible).Select(Function(r) CStr(r.Cells(0).Value)).ToArray
    End Function
End Module
