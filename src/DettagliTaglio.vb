Public Class DettagliTaglio
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
