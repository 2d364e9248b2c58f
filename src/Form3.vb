''' <summary>
''' Walks through a nine-page help screen, pages 0 to 8, each pairing text in Label1 with an image
''' from resources. Button1 and Button2 step the shared page counter within that range, then redraw
''' through ShowPage. Button3 and the title-bar close button both close this form and make Form2
''' visible again.
''' </summary>
Public Class Form3
    ''' <summary>
    ''' Current page index; it stays within 0 to 8 because the buttons only step it inside that
    ''' range.
    ''' </summary>
    Dim page As Integer = 0

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
        My.Forms.Form2.Visible = True
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If page > 0 Then page -= 1
        ShowPage()

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Capped at 8, so 7 goes to 8 and further clicks leave it at 8.
        If page < 8 Then page += 1
        ShowPage()


    End Sub
    ''' <summary>
    ''' Shows the current page; any value other than 0 to 7 falls to the last page.
    ''' </summary>
    Private Sub ShowPage()
        If page = 0 Then
            Label1.Text = "　　歡迎黎到【百萬富翁】小遊戲，開始遊戲後，系統會隨機抽出１５條問題讓玩家作答，一但答錯遊戲立即結束。"
            PictureBox1.Image = My.Resources.B0
        ElseIf page = 1 Then

            Label1.Text = "　　遊戲內設置三個錦囊，遇到不難題時，可使用錦囊，但每個錦囊只可用一次。"
            PictureBox1.Image = My.Resources.B1
        ElseIf page = 2 Then
            Label1.Text = "【錦囊一：五十五十】" & vbCrLf & vbCrLf & "　　在4個選擇中剔除2個，剩下1對1的答案。"
            PictureBox1.Image = My.Resources.B2
        ElseIf page = 3 Then
            Label1.Text = "【錦囊二：問現場觀眾】" & vbCrLf & vbCrLf & "　　由現場觀眾投票選擇他們心目中的答案，結果供玩家參考。"
            PictureBox1.Image = My.Resources.B3
        ElseIf page = 4 Then
            Label1.Text = "【錦囊三：打電話求救】" & vbCrLf & vbCrLf & "　　遊戲內設４個人物，玩家可致電他們其中一個，結果提供參考答案。"
            PictureBox1.Image = My.Resources.B4
        ElseIf page = 5 Then
            Label1.Text = "人物一：陳ｓｉｒ" & vbCrLf & vbCrLf & "　　陳sir，上至天文，下至地理，無所不曉。擅長題目：歷史、文學、地理。"
            PictureBox1.Image = My.Resources.B5
        ElseIf page = 6 Then
            Label1.Text = "人物二：愛因斯坦" & vbCrLf & vbCrLf & "　　現代物理學之父，智商高於１５０，能助玩家解答任何自然科學上的問題。"
            PictureBox1.Image = My.Resources.B6
        ElseIf page = 7 Then
            Label1.Text = "人物三：TVBuddy" & vbCrLf & vbCrLf & "　　無綫電視的立體卡通角色，對一切影視題目瞭如指掌。"
            PictureBox1.Image = My.Resources.B7

        Else
            Label1.Text = "人物四：野比大雄" & vbCrLf & vbCrLf & "　　小學四年級生，考試每次都０分，但仍然生存之今，沒被父母打死，由此証明其「運氣一流」，有助玩家答中題目。"
            PictureBox1.Image = My.Resources.B8
        End If
    End Sub
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' &HA1 is WM_NCLBUTTONDOWN and 20 is HTCLOSE, so a press on the title-bar close button is
        ' handled here like Button3 rather than by the default handling.
        If m.Msg = &HA1 And m.WParam = New IntPtr(20) Then
            Me.Close()
            My.Forms.Form2.Visible = True
        Else
            MyBase.WndProc(m)
        End If
    End Sub
End Class
