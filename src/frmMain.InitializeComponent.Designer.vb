Partial Class frmMain
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
#Region "Windows Form Designer generated code"

    Public Sub New()
        InitializeComponent()
    End Sub

    'O procedimento do Windows Form Designer está dividido em cinco partes, executadas por ordem.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        InitializeComponentPart1()
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
#End Region
End Class
