''' <summary>
''' Invoicer tips. fInvoicer2 shows it at load while the setting fDontShowMsg2 is False, and from
''' its Help button; the "don't show again" check is bound to that setting.
''' </summary>
Public Class fMsg2

End Class
