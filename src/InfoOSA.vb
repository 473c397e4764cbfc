Public Class InfoOSA
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
