''' <summary>The panel of offers on the trial forms.</summary>
Public Class uc_Offers
    Inherits UserControl
End Class
