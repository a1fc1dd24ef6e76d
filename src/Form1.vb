''' <summary>
''' Runs a quiz form. Button1 shows a description for whichever of four radio options is checked.
''' Button2, Button3 and Button4 each score one tab of questions into the shared score field. Each
''' scoring handler first takes out its own last contribution, adds points for the checked options,
''' then stores the new difference, so pressing a tab's button again replaces that tab's points
''' instead of adding them twice. Tabs can be submitted in any order, and only Button4 reports the
''' total.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Running total over all three tabs. Only the Button2 to Button4 handlers change it; a tab
    ''' that was never submitted contributes nothing, because its added field starts at zero.
    ''' </summary>
    Dim score As Integer = 0
    ' What each submit button last added to score; submitting a tab again takes it back out first.
    Dim added2, added3, added4 As Integer
    ''' <summary>
    ''' Never touches score. If none of the four options is checked, the empty Else branch shows
    ''' nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If RadioButton1.Checked Then
            MsgBox("選A的人：這種類型的人非常有自信，自視甚高，因為不服輸的個性使然，常常會將主導權掌握在自己的手裡。選擇這種圍牆的人，很重視自己的私生活。對異性的態度非常地強硬，以致於常會有花心、輕浮的行為出現。")
        ElseIf RadioButton2.Checked Then
            MsgBox("選B的人:你（妳）的個性比較消極，總是找不到合適的對象，是沉默寡言的類型。不過一旦彼此熟識、相處融洽之後，就會展現自己開朗活潑的一面。你（妳）的交遊並不是很廣闊，非常重視自己的家人與朋友，可以說是保守型的人。")
        ElseIf RadioButton3.Checked Then
            MsgBox("選C的人：非常的活潑開朗，與任何人都能夠輕輕鬆鬆交際應酬，是社交家的類型。擁有許許多多的同性與異性朋友。選擇這種圖形的人，有非常寬闊的心胸，可以接納任何一種類型的人，只是，如果一味地當老好人小心招來不必要的誤會。")
        ElseIf RadioButton4.Checked Then
            MsgBox("選D的人：你（妳）這個人非常的好惡分明，對你（妳）喜歡的人你（妳）會熱情的與他們交際、相處融洽，對不喜歡的人則是冷冰冰、一副愛理不理的態度。對你（妳）認識不深的人，常會因為這樣而對你（妳）產生誤會。不過，對自己中意的異性你（妳）會心甘情願的為他獻身，在你（妳）的潛意識裡，希望二人能共譜一段轟轟烈烈的戀曲。")
        Else

        End If
    End Sub

    ''' <summary>
    ''' Each question is a GroupBox pair, so at most one of 是 and 否 is checked and a question adds
    ''' its points once.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Example: score is 12 and added2 is 5 from an earlier press, so score drops to 7; if the
        ' answers now add 3, score becomes 10 and added2 becomes 3.
        score = score - added2
        ' Baseline taken after the old points are removed, so the difference stored at the end
        ' counts only this press's additions.
        Dim before As Integer = score
        If RadioButton5.Checked Then
            score = score + 1
        End If

        ' Options on this tab carry different weights, 1 or 2 points, so the tab total is not
        ' simply the count of checked boxes.
        If RadioButton6.Checked Then
            score = score + 2
        End If

        ' RadioButton7, RadioButton8 and RadioButton9 add nothing when checked.
        If RadioButton7.Checked Then
        End If

        If RadioButton8.Checked Then
        End If

        If RadioButton9.Checked Then
        End If

        If RadioButton10.Checked Then
            score = score + 1
        End If
        If RadioButton11.Checked Then
            score = score + 1
        End If

        If RadioButton12.Checked Then
            score = score + 1
        End If

        If RadioButton13.Checked Then
            score = score + 1
        End If

        If RadioButton14.Checked Then
            score = score + 1
        End If

        If RadioButton15.Checked Then
            score = score + 1
        End If

        If RadioButton16.Checked Then
            score = score + 1
        End If

        ' Can be zero when only non-scoring options are checked; the next press then subtracts
        ' zero.
        added2 = score - before

        MsgBox("請選擇下一個分頁(由7~13題)", MsgBoxStyle.OkOnly, Title:=Nothing)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Same remove, snapshot, add and record sequence as Button2, using added3.
        score = score - added3
        Dim before As Integer = score
        ' Options are tested in swapped pairs such as 18 before 17; the order does not change the
        ' sum.
        If RadioButton18.Checked Then
            score = score + 2
        End If

        If RadioButton17.Checked Then
            score = score + 1
        End If

        If RadioButton20.Checked Then
            score = score + 1
        End If

        If RadioButton19.Checked Then
            score = score + 2
        End If

        If RadioButton22.Checked Then
            score = score + 2
        End If

        If RadioButton21.Checked Then
            score = score + 1
        End If

        If RadioButton24.Checked Then
            score = score + 1
        End If

        If RadioButton23.Checked Then
            score = score + 2
        End If

        If RadioButton26.Checked Then
            score = score + 2
        End If

        If RadioButton25.Checked Then
            score = score + 1
        End If

        If RadioButton28.Checked Then
            score = score + 1
        End If

        If RadioButton27.Checked Then
            score = score + 2
        End If

        If RadioButton30.Checked Then
            score = score + 1
        End If

        If RadioButton29.Checked Then
            score = score + 2
        End If

        added3 = score - before

        MsgBox("請選擇下個分頁(由14~20題)", MsgBoxStyle.OkOnly, Title:=Nothing)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Same sequence again, using added4.
        score = score - added4
        Dim before As Integer = score
        If RadioButton34.Checked Then
            score = score + 1

        End If
        If RadioButton33.Checked Then
            score = score + 2
        End If

        If RadioButton36.Checked Then
            score = score + 2
        End If

        If RadioButton35.Checked Then
            score = score + 1
        End If

        ' RadioButton38, 42, 43 and 45 add 0, so choosing them leaves score and added4 unchanged.
        If RadioButton38.Checked Then
            score = score + 0
        End If

        If RadioButton37.Checked Then
            score = score + 2
        End If

        If RadioButton40.Checked Then
            score = score + 1
        End If

        If RadioButton39.Checked Then
            score = score + 2
        End If

        If RadioButton42.Checked Then
            score = score + 0

        End If
        If RadioButton41.Checked Then
            score = score + 2
        End If

        If RadioButton44.Checked Then
            score = score + 2
        End If

        If RadioButton43.Checked Then
            score = score + 0
        End If

        If RadioButton46.Checked Then
            score = score + 2
        End If

        If RadioButton45.Checked Then
            score = score + 0
        End If

        added4 = score - before

        ' Reports the total of each tab's latest submission, not just this tab's points.
        MsgBox("得出你的分數是:" & score & "    可到結果頁查看結果")
    End Sub
End Class
