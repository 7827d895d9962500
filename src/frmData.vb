''' <summary>
''' Shows one element's properties: the constructor stores an atomic number, and on load the filled
''' Elementos table is positioned on that element's row.
''' </summary>
Public Class frmData

    Private _AtomicNumber As Integer = 1

    Public Sub New(ByVal atomicnumber As Integer)
        InitializeComponent()
        Me._AtomicNumber = atomicnumber
    End Sub

    Private Sub frmData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ElementosTableAdapter.Fill(Me.DadosDataSet.Elementos)
        ' Position is zero-based, so atomic number 1 selects the first row, 2 the second, and so
        ' on.
        Me.ElementosBindingSource.Position = (_AtomicNumber - 1)
        Me.Text = "Propriedades do " & Me.Text
        pbImage.BackgroundImage = GetImageFromSymbol.GetImage(Simbolo.Text)
    End Sub
End Class
