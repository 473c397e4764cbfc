Public Class ToS
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
