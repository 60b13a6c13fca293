Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ' メイン エントリ ポイント
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1())
    End Sub

    ''' <summary>
    ''' When priceTextBox is empty or non-numeric, a message is shown and nothing is calculated.
    ''' CDbl reads the text using the current culture.
    ''' </summary>
    Private Sub calcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles calcButton.Click
        Dim price As Double
        Dim taxprice As Double

        If Not IsNumeric(priceTextBox.Text) Then
            System.Windows.Forms.MessageBox.Show("金額には数値を入力してください。")
            Exit Sub
        End If

        ' priceTextBox に入力された値を取得して price に代入する
        price = CDbl(priceTextBox.Text)

        ' taxprice = price * 1.05
        taxprice = price * 1.05

        ' taxTextBoxに taxpriceの値を表示する
        taxTextBox.Text = CStr(taxprice)
    End Sub

    Private Sub clearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearButton.Click
        ' priceTextBox内の文字列を削除する
        priceTextBox.Clear()
        ' taxTextBox内の文字列を削除する
        taxTextBox.Clear()
    End Sub
End Class
