Public Class Form1

    ''' <summary>
    ''' 完了ボタンのクリックイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub conButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles conButton.Click
        '選択された内容をメッセージボックスに表示
        Dim planarea As String
        Dim str As String = Me.planComboBox.Text
        ' DropDownList limits Text to a listed item, or empty when nothing is chosen; both
        ' unmatched cases fall to Case Else.
        Select Case str
            Case "プレミアム"
                planarea = "プレミアム"
            Case "ミディアム"
                planarea = "ミディアム"
            Case "エコノミー"
                planarea = "エコノミー"
            Case Else
                planarea = "その他"
        End Select

        If optionCheckBox.Checked = True Then
            MsgBox("お申込みプランは" & planarea & "＋オプションです。")
        Else
            MsgBox("お申込みプランは" & planarea & "です。")
        End If
    End Sub

    ''' <summary>
    ''' フォームの起動時にプランをコンボボックスへ自動追加
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Appended after the three designer items, so the list holds six plans, and none of these
        ' three matches a Case in conButton_Click.
        Dim plan() As String = New String(2) {"スタンダード", "ラグジュアリー", "コンバーチブル"}
        For I As Integer = 0 To plan.Count - 1
            planComboBox.Items.Add(plan(I))
        Next
    End Sub
End Class
