''' <summary>
''' Discounts, built on ObsaRa's FrmSconti: FrmPrezzi's rows on the entries from EPMA_SCONT1 (RAM
''' twins from RAMA_SCONT1), the 51st (the sister's first extra discount) in GroupBox2.
''' </summary>
Public Class FrmSconti
    Public Sub New()
        InitializeComponent()
        Voci(EPMA_SCONT1, RAMA_SCONT1, RAMA_SCONT1 - EPMA_SCONT1, "FrmSconti", "Sconti", "Sconto")
    End Sub
End Class

''' <summary>
''' Key discounts, built on ObsaRa's FrmScontiKey (the same rows): FrmPrezzi on the entries from
''' EPMA_SCONT1KEY (RAM twins from RAMA_SCONT1KEY).
''' </summary>
Public Class FrmScontiKey
    Inherits FrmPrezzi
    Public Sub New()
        Voci(EPMA_SCONT1KEY, RAMA_SCONT1KEY, RAMA_SCONT1KEY - EPMA_SCONT1KEY, "FrmScontiKey", "Sconti Chiave", "Sconto")
    End Sub
End Class
