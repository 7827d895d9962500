Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
#Region "Windows Form Designer generated code"

    Public Sub New()
        InitializeComponent()
    End Sub
#End Region
End Class
