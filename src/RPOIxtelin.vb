Partial Public Class RPOIxtelin

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

End Class
