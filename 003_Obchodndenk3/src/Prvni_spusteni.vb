' Writes the application's six embedded HTML pages into its startup folder when the running
' version differs from the version recorded in Data.od3. It then records the running version
' there, so the files are written only on the first start after a version change.
Imports System.IO

Module Prvni_spusteni
    Sub Kopirovat_nove_soubory()
        ' The pages are rewritten whenever the stored version differs or is absent.
        If My.Application.Info.Version.ToString <> ReadIni(Application.StartupPath & "/Data.od3", "Settings", "Verze", "") Then
            File.WriteAllBytes(Application.StartupPath & "\EcoCal.htm", My.Resources.EcoCal)
            File.WriteAllBytes(Application.StartupPath & "\EcoInv.htm", My.Resources.EcoInv)
            File.WriteAllBytes(Application.StartupPath & "\EcoMQL.htm", My.Resources.EcoMQL)
            File.WriteAllBytes(Application.StartupPath & "\EcoTV.htm", My.Resources.EcoTV)
            File.WriteAllBytes(Application.StartupPath & "\Heatmap.htm", My.Resources.Heatmap)
            File.WriteAllBytes(Application.StartupPath & "\Heatmap2.htm", My.Resources.Heatmap2)
            ' The version is recorded only after all six writes succeed, so if one throws, the
            ' next start writes them again.
            writeIni(Application.StartupPath & "/Data.od3", "Settings", "Verze", My.Application.Info.Version.ToString)
        End If
    End Sub
End Module
