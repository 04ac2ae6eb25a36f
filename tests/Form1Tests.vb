''' <summary>
''' Tests Form1 by showing a real instance, filling its text boxes and radio buttons by control
''' name, clicking its button or menu items, and reading the result from the "kekka" box. Find,
''' Check and Calculate drive the form, and BoxCaption catches and closes any message box a click
''' opens so that a test does not block. The cost tests compare the result against rent times a
''' number of months plus insurance plus other costs. The error and menu tests check message box
''' captions and whether the form is disposed.
''' </summary>
Public Class Form1Tests

    Private Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested containers too; indexing the result fails at once when no control has
        ' the name, so a mistyped name fails the test.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Sub Check(ByVal form As Form, ByVal ParamArray names() As String)
        For Each name As String In names
            ' A RadioButton that becomes checked clears the others in its container, so a later
            ' name in the same group wins.
            CType(Find(form, name), RadioButton).Checked = True
        Next
    End Sub

    Private Function Calculate(ByVal form As Form, ByVal rent As String, ByVal insurance As String, ByVal other As String) As String
        Find(form, "yatin").Text = rent
        Find(form, "hoken").Text = insurance
        Find(form, "sonota").Text = other
        CType(Find(form, "Button1"), Button).PerformClick()
        Return Find(form, "kekka").Text
    End Function

    ' Runs the action and returns the caption of the message box it opens, closing that box.
    Private Function BoxCaption(ByVal action As Action) As String
        Dim caption As String = Nothing
        ' Assumes this timer still ticks while the modal box runs its own message loop; the tick
        ' finds the box and closes it, which lets action() return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms
                    If Not TypeOf open Is Form1 Then
                        timer.Stop()
                        caption = open.Text
                        open.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
        ' Stays Nothing when no other form opened.
        Return caption
    End Function

    Private Function ShownForm() As Form1
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub CalculateAddsRentMonthsInsuranceAndOther()
        Using form As Form1 = ShownForm()
            Check(form, "RadioButton1", "siki2", "naka05", "my1")
            ' The expected value means 4.5 months of rent: 80000 × 4.5 + 20000 + 10000 = 390000.
            Assert.Equal("390000", Calculate(form, "80000", "20000", "10000"))
        End Using
    End Sub

    <Fact>
    Public Sub MissingOrNonNumericInputShowsMessageAndKeepsForm()
        Using form As Form1 = ShownForm()
            Dim click As Action = AddressOf CType(Find(form, "Button1"), Button).PerformClick
            ' No group has a choice yet.
            Assert.Equal("計算できません", BoxCaption(click))
            Check(form, "RadioButton1", "siki2", "naka05", "my1")
            For Each input As String() In {New String() {"yatin", ""}, New String() {"yatin", "abc"}, New String() {"hoken", ""}}
                Find(form, "yatin").Text = "80000"
                Find(form, input(0)).Text = input(1)
                Assert.Equal("計算できません", BoxCaption(click))
            Next
            ' The failed clicks leave the form open and write no result.
            Assert.False(form.IsDisposed)
            Assert.Equal("", Find(form, "kekka").Text)
        End Using
    End Sub

    <Fact>
    Public Sub VersionMenuShowsVersionInfo()
        Using form As Form1 = ShownForm()
            ' Clicks the first entry under the second top-level menu.
            Assert.Equal("バージョン情報", BoxCaption(AddressOf form.Menu.MenuItems(1).MenuItems(0).PerformClick))
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuClosesForm()
        ' No Using here because closing a shown form disposes it.
        Dim form As Form1 = ShownForm()
        form.Menu.MenuItems(0).MenuItems(0).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub NoneNeededLeavesOnlyInsuranceAndOther()
        Using form As Form1 = ShownForm()
            Check(form, "rei0", "siki0", "naka0", "my0")
            ' Rent adds nothing here: 15000 + 5000 = 20000.
            Assert.Equal("20000", Calculate(form, "120000", "15000", "5000"))
        End Using
    End Sub

    <Fact>
    Public Sub NoDepositAfterAMonthClearsTheMonth()
        Using form As Form1 = ShownForm()
            Check(form, "RadioButton1", "siki2", "siki0", "naka1", "my1")
            Assert.False(CType(Find(form, "siki2"), RadioButton).Checked)
            ' With siki2 cleared, 240000 is three months of 80000 with no insurance or other
            ' costs.
            Assert.Equal("240000", Calculate(form, "80000", "0", "0"))
        End Using
    End Sub
End Class
