''' <summary>
''' Paints itself with Form1's current swatch color and takes Form1's code label as its title, both
''' copied once when it loads.
''' </summary>
Public Class Form2

    '立ち上がり初期化
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'ダブルクリックした時の色見本の色とコード
        Me.BackColor = Form1.ColorPanel.BackColor
        Me.Text = Form1.labelCode.Text
    End Sub

End Class
