''' <summary>
''' About dialog that fills its labels from the assembly's title and version when it loads, and
''' closes when OK is clicked.
''' </summary>
Public Class AboutBox1

    Private Sub AboutBox1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'タイトルとバージョンはアセンブリの情報から読む
        LabelProductName.Text = My.Application.Info.Title
        LabelVersion.Text = "バージョン " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
