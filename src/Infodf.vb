Public Class Infodf
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
