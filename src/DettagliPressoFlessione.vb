Public Class DettagliPressoFlessione
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
