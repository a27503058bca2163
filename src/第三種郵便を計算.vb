''' <summary>
''' Shows four fixed amounts for a weight bracket chosen from 50g up to 1000g in 50g steps. The user
''' picks a bracket either by selecting its text in ListBox1 or by clicking the matching menu item.
''' Both paths write hard-coded numbers straight into Label5, Label7, Label8 and Label9; there is no
''' calculation and no shared lookup table. As a result, the ListBox branch and the menu handler for
''' the same bracket each hold their own copy of the same four values, and a change to one must be
''' repeated in the other. The remaining menu items end the program, show text dialogs or change the
''' form's opacity.
''' </summary>
Public Class 第三種郵便を計算

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        End
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' SelectedItem is typed Object, so the comparisons below are late-bound string comparisons
        ' and need Option Strict Off to compile. Matching is on the exact item text, so an item
        ' whose text differs from every literal here, even by one character, falls through to the
        ' Else branch.
        Dim li As Object = ListBox1.SelectedItem

        'ListBoxの選択が何も無い時
        If li Is Nothing Then
            Label5.Text = "不明"

            'ListBoxに値があるとき
        ElseIf li = "50gまで" Then
            ' Integer values are assigned to Text through implicit conversion to String, so the
            ' label shows "60". Label5 rises by exactly 8 per 50g step: 60 at 50g, 68 at 100g, and
            ' at 1000g it is 60 + 8 × 19 = 212.
            Label5.Text = 60
            Label7.Text = 80
            Label8.Text = 180
            Label9.Text = 120
        ElseIf li = "100gまで" Then
            Label5.Text = 68
            Label7.Text = 110
            Label8.Text = 180
            Label9.Text = 140
        ElseIf li = "150gまで" Then
            ' Label7 changes only at some brackets: 80 at 50g, 110 at 100g, 160 from 150g to 300g,
            ' 210 from 350g to 600g, and 310 from 650g to 1000g.
            Label5.Text = 76
            Label7.Text = 160
            Label8.Text = 180
            Label9.Text = 200
        ElseIf li = "200gまで" Then
            Label5.Text = 84
            Label7.Text = 160
            Label8.Text = 210
            Label9.Text = 240
        ElseIf li = "250gまで" Then
            Label5.Text = 92
            Label7.Text = 160
            Label8.Text = 210
            Label9.Text = 240
        ElseIf li = "300gまで" Then
            Label5.Text = 100
            Label7.Text = 160
            Label8.Text = 210
            Label9.Text = 390
        ElseIf li = "350gまで" Then
            ' Label8 is 180 up to 150g, 210 from 200g to 300g, 290 from 350g to 500g, and 340 from
            ' 550g up. Label9 is 120, 140, 200, then 240 for 200g and 250g, 390 from 300g to 500g,
            ' and 580 from 550g up.
            Label5.Text = 108
            Label7.Text = 210
            Label8.Text = 290
            Label9.Text = 390
        ElseIf li = "400gまで" Then
            Label5.Text = 116
            Label7.Text = 210
            Label8.Text = 290
            Label9.Text = 390
        ElseIf li = "450gまで" Then
            Label5.Text = 124
            Label7.Text = 210
            Label8.Text = 290
            Label9.Text = 390
        ElseIf li = "500gまで" Then
            Label5.Text = 132
            Label7.Text = 210
            Label8.Text = 290
            Label9.Text = 390
        ElseIf li = "550gまで" Then
            ' Label8 and Label9 both step up together at 550g, which is where they reach their
            ' final values of 340 and 580.
            Label5.Text = 140
            Label7.Text = 210
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "600gまで" Then
            Label5.Text = 148
            Label7.Text = 210
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "650gまで" Then
            ' From 650g on, only Label5 keeps changing between brackets; the other three stay at
            ' 310, 340 and 580 through 1000g.
            Label5.Text = 156
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "700gまで" Then
            Label5.Text = 164
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "750gまで" Then
            Label5.Text = 172
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "800gまで" Then
            Label5.Text = 180
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "850gまで" Then
            Label5.Text = 188
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "900gまで" Then
            Label5.Text = 196
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "950gまで" Then
            Label5.Text = 204
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        ElseIf li = "1000gまで" Then
            Label5.Text = 212
            Label7.Text = 310
            Label8.Text = 340
            Label9.Text = 580
        Else
            ' This branch runs when an item is selected but its text matches none of the brackets
            ' above; all four labels then show 不明 instead of a number.
            Label5.Text = "不明"
            Label7.Text = "不明"
            Label8.Text = "不明"
            Label9.Text = "不明"
        End If
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Repeats the "50gまで" ListBox branch value for value, so the form shows the same result
    ''' whichever control the user picks from.
    ''' </summary>
    Private Sub G50までToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G50までToolStripMenuItem4.Click
        Label5.Text = 60
        Label7.Text = 80
        Label8.Text = 180
        Label9.Text = 120
    End Sub


    Private Sub G100までToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G100までToolStripMenuItem5.Click
        Label5.Text = 68
        Label7.Text = 110
        Label8.Text = 180
        Label9.Text = 140

    End Sub

    Private Sub G150までToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G150までToolStripMenuItem6.Click
        Label5.Text = 76
        Label7.Text = 160
        Label8.Text = 180
        Label9.Text = 200
    End Sub

    Private Sub G200までToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G200までToolStripMenuItem7.Click
        Label5.Text = 84
        Label7.Text = 160
        Label8.Text = 210
        Label9.Text = 240

    End Sub

    Private Sub G250までToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G250までToolStripMenuItem8.Click
        Label5.Text = 92
        Label7.Text = 160
        Label8.Text = 210
        Label9.Text = 240

    End Sub

    ''' <summary>
    ''' The 300g bracket is the first where Label9 reaches 390, while Label7 and Label8 still hold
    ''' their 200g values.
    ''' </summary>
    Private Sub G300までToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G300までToolStripMenuItem9.Click
        Label5.Text = 100
        Label7.Text = 160
        Label8.Text = 210
        Label9.Text = 390

    End Sub

    Private Sub G350までToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G350までToolStripMenuItem10.Click
        Label5.Text = 108
        Label7.Text = 210
        Label8.Text = 290
        Label9.Text = 390

    End Sub

    Private Sub G400までToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G400までToolStripMenuItem11.Click
        Label5.Text = 116
        Label7.Text = 210
        Label8.Text = 290
        Label9.Text = 390

    End Sub

    Private Sub G450までToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G450までToolStripMenuItem12.Click
        Label5.Text = 124
        Label7.Text = 210
        Label8.Text = 290
        Label9.Text = 390

    End Sub

    Private Sub G500までToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G500までToolStripMenuItem13.Click
        Label5.Text = 132
        Label7.Text = 210
        Label8.Text = 290
        Label9.Text = 390

    End Sub

    Private Sub G550までToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G550までToolStripMenuItem14.Click
        Label5.Text = 140
        Label7.Text = 210
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    ''' <summary>
    ''' Identical to the 550g handler; the two brackets differ in none of the four labels.
    ''' </summary>
    Private Sub G600までToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G600までToolStripMenuItem15.Click
        Label5.Text = 148
        Label7.Text = 210
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G650までToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G650までToolStripMenuItem16.Click
        Label5.Text = 156
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G700までToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G700までToolStripMenuItem17.Click
        Label5.Text = 164
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G750までToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G750までToolStripMenuItem18.Click
        Label5.Text = 172
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G800までToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G800までToolStripMenuItem19.Click
        Label5.Text = 180
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G850までToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G850までToolStripMenuItem20.Click
        Label5.Text = 188
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G900までToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G900までToolStripMenuItem21.Click
        Label5.Text = 196
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub G950までToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G950までToolStripMenuItem22.Click
        Label5.Text = 204
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    ''' <summary>
    ''' This is the last bracket; no menu item or ListBox branch covers weights above 1000g.
    ''' </summary>
    Private Sub G1000までToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles G1000までToolStripMenuItem23.Click
        Label5.Text = 212
        Label7.Text = 310
        Label8.Text = 340
        Label9.Text = 580

    End Sub

    Private Sub このソフトのバージョンAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles このソフトのバージョンAToolStripMenuItem.Click
        ' Shows a modal box with only an OK button; the result of MsgBox is discarded. The text
        ' lines are joined with vbCrLf.
        MsgBox("第三種郵便を計算" & vbCrLf & "Ver.0.0.0.1　2006.8" & vbCrLf & vbCrLf & "Copyright(C) evmetor　2006", MsgBoxStyle.OkOnly, "バージョン情報")
    End Sub

    Private Sub 注意事項CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 注意事項CToolStripMenuItem.Click
        ' The notice is one string joined with vbCrLf; each doubled vbCrLf leaves a blank line
        ' between paragraphs in the dialog.
        MsgBox("利用上の注意" & vbCrLf & vbCrLf & "本ソフトウェアでは第三種郵便のうち" & vbCrLf & "「毎月3回以上発行する新聞紙1部又は1日分を内容とし、" & vbCrLf & "発行人又は売りさばき人から差し出されるもの」と" & vbCrLf & "「心身障害者団体の発行する定期刊行物を内容とし、" & vbCrLf & "発行人から差し出されるもの」に" & vbCrLf & "ついては対応しておりません。" & vbCrLf & vbCrLf & "このソフトを利用して生じた損害等は一切保証できません。" & vbCrLf & vbCrLf & "情報の信憑性も保証できません。" & vbCrLf & vbCrLf & "各企業・団体等へのお問い合わせはご遠慮下さい。", MsgBoxStyle.OkOnly, "注意事項について")
    End Sub

    Private Sub 透過処理30ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 透過処理30ToolStripMenuItem.Click
        ' Form.Opacity ranges from 0.0, fully transparent, to 1.0, fully opaque; at 0.3 most of
        ' what lies behind the window shows through.
        Opacity = 0.3
    End Sub

    Private Sub 透過処理60ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 透過処理60ToolStripMenuItem.Click
        ' At 0.6 the window is more opaque than at 0.3, but not solid.
        Opacity = 0.6
    End Sub

    Private Sub 透過処理をしないNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 透過処理をしないNToolStripMenuItem.Click
        ' Sets opacity back to 1.0, which undoes either of the two settings above.
        Opacity = 1.0
    End Sub

End Class
