''' <summary>
''' Shows the application's product name and version in LabelName when the form loads, and closes
''' the form when OK is clicked.
''' </summary>
Public Class AboutBox1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelName.Text = My.Application.Info.ProductName & vbCrLf & "Версия " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
