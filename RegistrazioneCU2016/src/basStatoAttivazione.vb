' State shared by clsRegistrazioneCU2016 and frmAttivazioneLicenza while the activation form is open.
Module basStatoAttivazione
    Public Uscita As Boolean
    Public StoUscendo As Boolean
    Public LicenzaCorretta As Boolean
End Module
