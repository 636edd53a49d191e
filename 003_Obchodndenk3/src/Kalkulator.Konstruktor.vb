Partial Public Class Kalkulator
    Inherits System.Windows.Forms.Form

    Dim funkce As Funkce = New Funkce
    ''' <summary>
    ''' BunnyGirl distances in price, named by their pips on a pair quoted to four decimals:
    ''' 0.003 is 30 pips.
    ''' </summary>
    Dim tricet As Double = 0.003
    Dim dvacetpet As Double = 0.0025
    Dim pet As Double = 0.0005
    Dim dvacet As Double = 0.002
    Dim ctyricet As Double = 0.004
    Dim sedesat As Double = 0.006

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is disposed even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
