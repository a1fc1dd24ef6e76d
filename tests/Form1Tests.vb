Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' These tests drive a real Form1 through its controls and read back the message boxes that its
''' buttons show.
''' </summary>
Public Class Form1Tests

    Private Shared Function Find(Of T As Control)(form As Form, name As String) As T
        ' The search also covers nested controls, such as those inside tab pages and group boxes,
        ' and takes the first match, so an unknown name throws an index error.
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ' Clicks the button with its tab selected and returns the text of the MsgBox that it shows, or Nothing.
    Private Shared Function Press(form As Form, name As String) As String
        Dim button = Find(Of Button)(form, name)
        ' PerformClick does nothing unless the button can be selected, and a button on a hidden
        ' tab page cannot be, so its page is brought forward first.
        Find(Of TabControl)(form, "TabControl1").SelectedTab = DirectCast(button.Parent, TabPage)
        Dim text As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, so it still fires every 50 ms while the
        ' message box's modal loop blocks PerformClick.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Any open form other than the tested one is taken to be the message box.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                If box IsNot Nothing Then
                    text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    ' Closing the box ends its modal loop, which lets PerformClick return.
                    box.Close()
                End If
            End Sub
        timer.Start()
        button.PerformClick()
        ' If no box appeared, text is still Nothing; disposing the timer stops any further ticks.
        timer.Dispose()
        Return text
    End Function

    <Fact>
    Public Sub StartOpensForm1WithItsFiveTabs()
        Dim appType = GetType(心理測驗.Form1).Assembly.GetType("心理測驗.My.MyApplication")
        ' MyApplication has no public constructor, so it is created and its startup hook invoked
        ' through reflection, as the runtime would do.
        Dim app = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim form = DirectCast(appType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
        Assert.IsType(Of 心理測驗.Form1)(form)
        Assert.Equal("心理測驗", form.Text)
        Assert.Equal({"人際關係如何?", "你適合結婚嗎？", "接上頁", "接上頁", "結果頁"},
                     Find(Of TabControl)(form, "TabControl1").TabPages.Cast(Of TabPage)().Select(Function(p) p.Text))
    End Sub

    <Fact>
    Public Sub WallPictureShowsThePickedPicturesReading()
        Using form As New 心理測驗.Form1()
            form.Show()
            ' With no picture chosen, the button shows no message box.
            Assert.Null(Press(form, "Button1"))
            For i = 1 To 4
                Find(Of RadioButton)(form, "RadioButton" & i).Checked = True
                ' Each radio button maps to one letter, so i = 3 checks RadioButton3 and expects
                ' text starting "選C的人".
                Assert.StartsWith("選" & "ABCD"(i - 1) & "的人", Press(form, "Button1"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub QuizAddsTheAnswersOfAllThreeTabs()
        Using form As New 心理測驗.Form1()
            form.Show()
            ' 一 否, 三 否, 七 是, 十 否, 十四 否, 十六 是; 四 keeps its preset 是.
            For Each name In {"RadioButton6", "RadioButton10", "RadioButton18", "RadioButton23", "RadioButton33", "RadioButton38"}
                Find(Of RadioButton)(form, name).Checked = True
            Next
            Assert.Equal("請選擇下一個分頁(由7~13題)", Press(form, "Button2"))
            ' The second press, with the answers unchanged, must not change the score, since the
            ' total below is still 10.
            Press(form, "Button2")
            Assert.Equal("請選擇下個分頁(由14~20題)", Press(form, "Button3"))
            Assert.Equal("得出你的分數是:10    可到結果頁查看結果", Press(form, "Button4"))
            ' Resubmitting a tab after changing an answer replaces its points: 十六 否 adds 2 where 是 added 0.
            Find(Of RadioButton)(form, "RadioButton37").Checked = True
            Assert.Equal("得出你的分數是:12    可到結果頁查看結果", Press(form, "Button4"))
        End Using
    End Sub

    <Fact>
    Public Sub ResultsPageShowsTheScoringThatTheQuizAdds()
        Dim method As String
        Using form As New 心理測驗.Form1()
            ' The scoring text is read before the form is disposed, because the form is reused for
            ' both answers below.
            method = Find(Of Label)(form, "Label5").Text
            Assert.StartsWith("三十至四十八分", Find(Of Label)(form, "Label6").Text)
            Assert.StartsWith("二十至二十九分", Find(Of Label)(form, "Label7").Text)
            Assert.StartsWith("十至十九分", Find(Of Label)(form, "Label8").Text)
        End Using
        ' Each non-empty line of the scoring text covers one question.
        Dim lines = method.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("一 二 三 四 五 六 七 八 九 十 十一 十二 十三 十四 十五 十六 十七 十八 十九 二十",
                     String.Join(" ", lines.Select(Function(l) l.Split(" "c)(0))))
        For Each answer In {"是", "否"}
            ' Each line gives the digit after the answer, so a line containing "否2" adds 2 on the
            ' 否 pass; a line with no such digit makes CInt throw.
            Dim total = lines.Sum(Function(l) CInt(Regex.Match(l, answer & "(\d)").Groups(1).Value))
            Using form As New 心理測驗.Form1()
                form.Show()
                For Each page In {"TabPage2", "TabPage3", "TabPage4"}
                    For Each box In Find(Of TabPage)(form, page).Controls.OfType(Of GroupBox)()
                        ' Single requires each question group to have exactly one button with that
                        ' text.
                        box.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = answer).Checked = True
                    Next
                Next
                Press(form, "Button2")
                Press(form, "Button3")
                ' Answering every question the same way must give the sum that the results page
                ' lists.
                Assert.Equal("得出你的分數是:" & total & "    可到結果頁查看結果", Press(form, "Button4"))
            End Using
        Next
    End Sub
End Class
