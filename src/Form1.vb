''' <summary>
''' Works out a move-in total from the rent and four choice groups. Each group's first checked
''' button becomes a month count (0 to 6, or 0, 0.5, 1 or 3), written as text into the labels tmp1
''' to tmp4. Those four counts are added into tmp5, multiplied by the rent in yatin, and the product
''' is parked in atmp. hoken and sonota are then added to it to give kekka. All values pass between
''' steps as control text, so each step reads the text the step before it wrote.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' InitializeComponent has to run before any code touches the controls, because it is what
    ''' creates the radio buttons and labels that Button1_Click reads.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後に初期化処理を追加します。

    End Sub

    ''' <summary>
    ''' A tmp label with no choice keeps its earlier text, which at first is the designer text
    ''' that CDbl cannot convert, so nothing is calculated until every group has a choice.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The first checked button in this If order wins. The Checked = False lines then clear the
        ' other six, so after a click at most one button in this group stays checked.
        If RadioButton1.Checked = True Then
            ' Text takes a String, so the Integer 1 is converted implicitly and stored as "1".
            ' CDbl later reads it back as 1.
            tmp1.Text = 1
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
            rei0.Checked = False
        ElseIf RadioButton2.Checked = True Then
            tmp1.Text = 2
            RadioButton1.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
            rei0.Checked = False
        ElseIf RadioButton3.Checked = True Then
            tmp1.Text = 3
            RadioButton2.Checked = False
            RadioButton1.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
            rei0.Checked = False
        ElseIf RadioButton4.Checked = True Then
            tmp1.Text = 4
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton1.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
            rei0.Checked = False
        ElseIf RadioButton5.Checked = True Then
            tmp1.Text = 5
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton1.Checked = False
            RadioButton6.Checked = False
            rei0.Checked = False
        ElseIf RadioButton6.Checked = True Then
            tmp1.Text = 6
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton1.Checked = False
            rei0.Checked = False
        ElseIf rei0.Checked = True Then
            tmp1.Text = 0
            RadioButton2.Checked = False
            RadioButton3.Checked = False
            RadioButton1.Checked = False
            RadioButton4.Checked = False
            RadioButton5.Checked = False
            RadioButton6.Checked = False
        End If

        ' This second group follows the same rule. The first checked siki button in the order 1 to
        ' 6 then 0 sets tmp2, and the others are cleared.
        If siki1.Checked = True Then
            tmp2.Text = 1
            siki2.Checked = False
            siki3.Checked = False
            siki4.Checked = False
            siki5.Checked = False
            siki6.Checked = False
            siki0.Checked = False
        ElseIf siki2.Checked = True Then
            tmp2.Text = 2
            siki1.Checked = False
            siki3.Checked = False
            siki4.Checked = False
            siki5.Checked = False
            siki6.Checked = False
            siki0.Checked = False
        ElseIf siki3.Checked = True Then
            tmp2.Text = 3
            siki2.Checked = False
            siki1.Checked = False
            siki4.Checked = False
            siki5.Checked = False
            siki6.Checked = False
            siki0.Checked = False

        ElseIf siki4.Checked = True Then
            tmp2.Text = 4
            siki2.Checked = False
            siki3.Checked = False
            siki1.Checked = False
            siki5.Checked = False
            siki6.Checked = False
            siki0.Checked = False

        ElseIf siki5.Checked = True Then
            tmp2.Text = 5
            siki2.Checked = False
            siki3.Checked = False
            siki4.Checked = False
            siki1.Checked = False
            siki6.Checked = False
            siki0.Checked = False

        ElseIf siki6.Checked = True Then
            tmp2.Text = 6
            siki2.Checked = False
            siki3.Checked = False
            siki4.Checked = False
            siki5.Checked = False
            siki1.Checked = False
            siki0.Checked = False
        ElseIf siki0.Checked = True Then
            tmp2.Text = 0
            siki2.Checked = False
            siki3.Checked = False
            siki4.Checked = False
            siki5.Checked = False
            siki6.Checked = False
            siki1.Checked = False
        End If

        ' Unlike the first two groups, this one and the my group do not clear their other buttons.
        ' If several are checked, the order 0.5, 1, 3, 0 decides, and the buttons stay as they
        ' were.
        If naka05.Checked = True Then
            ' Text is set from a Double and read back with CDbl, both under the current culture,
            ' so 0.5 survives the round trip.
            tmp3.Text = 0.5
        ElseIf naka1.Checked = True Then
            tmp3.Text = 1
        ElseIf naka3.Checked = True Then
            tmp3.Text = 3
        ElseIf naka0.Checked = True Then
            tmp3.Text = 0
        End If

        ' The same order, 0.5, 1, 3 and then 0, picks tmp4.
        If my05.Checked = True Then
            tmp4.Text = 0.5
        ElseIf my1.Checked = True Then
            tmp4.Text = 1
        ElseIf my3.Checked = True Then
            tmp4.Text = 3
        ElseIf my0.Checked = True Then
            tmp4.Text = 0
        End If

        ' IsNumeric is False for empty text, so a blank or non-numeric rent is caught here. It
        ' gets its own message before the other fields are checked.
        If Not IsNumeric(yatin.Text) Then
            MessageBox.Show("家賃が入力されていません。入力されないまま計算しようとしても計算できません。", "計算できません", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Exit Sub keeps CDbl from running on a rent that is empty or not a number.
            Exit Sub
        End If
        ' And, not AndAlso, is used, so all six IsNumeric calls run. If any one fails, the whole
        ' calculation is refused and tmp5, kekka and atmp keep their previous text.
        If Not (IsNumeric(tmp1.Text) And IsNumeric(tmp2.Text) And IsNumeric(tmp3.Text) And IsNumeric(tmp4.Text) And IsNumeric(hoken.Text) And IsNumeric(sonota.Text)) Then
            MessageBox.Show("選ばれていない項目か、数字でない金額があります。", "計算できません", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' Months of rent due. For example, key money 1 + deposit 2 + fee 0.5 + advance 1 = 4.5.
        tmp5.Text = CDbl(tmp1.Text) + CDbl(tmp2.Text) + CDbl(tmp3.Text) + CDbl(tmp4.Text)
        ' For example, rent 80000 × 4.5 months = 360000.
        kekka.Text = CDbl(yatin.Text) * CDbl(tmp5.Text)

        ' atmp holds the rent part so kekka can be overwritten with the grand total.
        atmp.Text = kekka.Text
        ' hoken and sonota start at "0" and must hold numbers. With 20000 and 10000 added, 360000
        ' becomes 390000.
        kekka.Text = CDbl(atmp.Text) + CDbl(hoken.Text) + CDbl(sonota.Text)
    End Sub

    ''' <summary>
    ''' Shows a fixed information box with only an OK button. It changes no state.
    ''' </summary>
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        MessageBox.Show("ＮＹＵＫＹＯ　ＥＸＰＲＥＳＳのバージョンは20.00です。", "バージョン情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Closes this form from the menu. A calculation result that is still on screen is not
        ' saved anywhere first.
        Me.Close()
    End Sub
End Class
