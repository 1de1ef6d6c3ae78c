''' <summary>
''' A window holding one Gecko browser, GeckoForm; the caller navigates it.
''' </summary>
Public Class GeckoForms

End Class
