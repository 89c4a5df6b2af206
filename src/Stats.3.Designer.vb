Partial Class Stats
    Inherits Telerik.WinControls.UI.RadForm

End Class
