''' <summary>
''' Fixed application settings: a trial flag that starts True and two web address strings, kept as
''' fields that callers read directly.
''' </summary>
Friend Class AppSettiClass
    Friend ThisIsATrialVersion As Boolean = True
    Friend AppsWebPage As String = "http://www.software-vendor.example/unitconversiontool"
    Friend BuyLink As String = "https://www.aplusdownload.com/cgi-bin/apluspro/scripts/apluspro.cgi?action=4&ITEM_ID_qty=1&item_number=ITEM_ID&cd=STORE_CODE"
End Class
