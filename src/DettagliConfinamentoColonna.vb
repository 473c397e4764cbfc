Public Class DettagliConfinamentoColonna
    Inherits DevComponents.DotNetBar.Office2007Form
End Class
