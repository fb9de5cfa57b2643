''' <summary>
''' Each test runs Form1 inside a real message loop, either the app's entry point or a modal message
''' box opened by a button click, and that call blocks until its window closes. A one-shot timer is
''' armed just before the call. Its check reads controls or the box text, stores them in locals, and
''' closes the window so the call returns. The assertions then run on the captured values.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' 次のタイマー刻みで check を呼ぶ（呼び出し側のメッセージループ、またはモーダルなメッセージボックスの中で）
    ''' </summary>
    Private Shared Sub OnNextTick(ByVal check As Action)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first makes the check run once, even if it opens a
                                   ' dialog or outlasts the 200 ms interval.
                                   timer.Stop()
                                   check()
                               End Sub
        timer.Start()
    End Sub

    <Fact>
    Public Sub EntryPointOpensForm1WithPictureAndSixPlansAndEndsWhenItCloses()
        Dim image As Image = Nothing
        Dim plans As String() = Nothing
        OnNextTick(Sub()
                       Dim form As Form = Application.OpenForms.OfType(Of Form1)().Single()
                       image = DirectCast(form.Controls("PictureBox1"), PictureBox).Image
                       plans = DirectCast(form.Controls("planComboBox"), ComboBox).Items.Cast(Of String)().ToArray()
                       form.Close()
                   End Sub)

        ' The call blocks in the app's message loop until the queued check closes Form1; without
        ' that check the test would hang.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})

        Assert.Equal(New Size(91, 23), image.Size)
        Assert.Equal({"プレミアム", "ミディアム", "エコノミー", "スタンダード", "ラグジュアリー", "コンバーチブル"}, plans)
        Assert.Empty(Application.OpenForms)
    End Sub

    ''' <summary>
    ''' 完了ボタンをクリックし、表示されたメッセージボックスの文面を返す
    ''' </summary>
    Private Shared Function MessageOfConButton(ByVal planIndex As Integer, ByVal optionChecked As Boolean) As String
        Dim message As String = Nothing
        Using form As New Form1
            form.Show()
            DirectCast(form.Controls("planComboBox"), ComboBox).SelectedIndex = planIndex
            DirectCast(form.Controls("optionCheckBox"), CheckBox).Checked = optionChecked
            ' This must be queued before PerformClick, which blocks inside the modal box; the tick
            ' then fires in that box's loop.
            OnNextTick(Sub()
                           ' The only open form other than Form1 is taken to be the message box,
                           ' and its text comes from its non-public msgbox_text field.
                           Dim box As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f IsNot form)
                           message = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                           box.Close()
                       End Sub)
            DirectCast(form.Controls("conButton"), Button).PerformClick()
        End Using
        Return message
    End Function

    <Theory>
    <InlineData(0, False, "お申込みプランはプレミアムです。")>
    <InlineData(0, True, "お申込みプランはプレミアム＋オプションです。")>
    <InlineData(-1, False, "お申込みプランはその他です。")>
    Public Sub ConButtonShowsChosenPlanAndOption(ByVal planIndex As Integer, ByVal optionChecked As Boolean, ByVal expected As String)
        Assert.Equal(expected, MessageOfConButton(planIndex, optionChecked))
    End Sub
End Class
