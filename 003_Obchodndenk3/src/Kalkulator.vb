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
    Friend WithEvents Label_casovapasma_sydney As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_newyork As System.Windows.Forms.Label
    Friend WithEvents Label_casovapasma_londyn As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents LinkLabel3 As LinkLabel
    Friend WithEvents LinkLabel4 As LinkLabel
    Friend WithEvents LinkLabel5 As LinkLabel
    ''' <summary>
    ''' This field and its twin just below are NumericUpDown controls despite their names. Any code
    ''' that writes a computed amount into them must keep it within Minimum..Maximum or the
    ''' assignment throws.
    ''' </summary>
    Friend WithEvents TextBox_vypocet_risku_velikostuctu As NumericUpDown
    Friend WithEvents Label_vypocet_risku_mena3 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents TextBox_vypocet_risku_velikostuctu_sec As NumericUpDown
    Friend WithEvents Button_vypocet_risku_copy_sec As Button
    Friend WithEvents Label_vypocet_risku_mena4 As Label
    Friend WithEvents TextBox_vypocet_risku_riskcastka_sec As TextBox
    Friend WithEvents GroupBox_vypocet_risku_velikostuctu_sec As GroupBox
    Friend WithEvents CheckBox_vypocet_risku_velikostuctu_sec As CheckBox

End Class
