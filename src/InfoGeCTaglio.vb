Public Class InfoGeCTaglio
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
