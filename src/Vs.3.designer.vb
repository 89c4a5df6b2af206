Partial Class Vs
    Inherits Telerik.WinControls.UI.RadForm

End Class
