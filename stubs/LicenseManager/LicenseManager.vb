' Stand-in for the SetupBox License Manager, the licence issuer: it always refuses and makes no key.
Module LicenseManager
    Sub Main()
        MsgBox("SetupBox License Manager issues no licence here.", MsgBoxStyle.Critical, "SetupBox License Manager")
    End Sub
End Module
