' Lets the user restyle the text in TextBox1, and fills that box with reference notes on common
' Windows Forms controls. Three groups of radio buttons each build a new TextBox1.Font from the
' current one. Size buttons take the point size from their own label. Style buttons set bold and
' italic while handling the underline and strikeout bits. Family buttons take the typeface from
' their label and the size from whichever size button is checked, and RadioButton13 asks for a
' custom size in an input box. Button1 snapshots the current font into the fields and reports it,
' Button15 opens Form2, each other button shows a block of help text in a modal message box and
' then copies it into TextBox1, and the Resize handler keeps TextBox1 sized against Button1's
' width.
Imports System.Drawing.Text

Public Class Form1
    ''' <summary>
    ''' Used only by Button1_Click. Every other handler declares its own local msg, which hides this
    ''' field, so their help text never lands here and this field keeps the last font report.
    ''' </summary>
    Dim msg As String '副程式內訊丿
    ''' <summary>
    ''' Filled only by Button1_Click and shown in its message. It stays Nothing until Button1 has
    ''' been clicked once.
    ''' </summary>
    Dim oldname As String '原字型名稱
    ''' <summary>
    ''' Declared Integer although Font.Size is a Single, so a fractional size cannot be stored
    ''' exactly here.
    ''' </summary>
    Dim oldsz As Integer ' 原字型大小
    ''' <summary>
    ''' These flags, like oldname and oldsz, are written and read only inside Button1_Click. No size
    ''' or style handler reads them back to restore the font.
    ''' </summary>
    Dim oldbold As Boolean ' 原字型粗體
    Dim oldItalic As Boolean ' 原字型斜體
    Dim oldunderline As Boolean ' 原字型底線
    Dim oldstrikeout As Boolean ' 原字型刪除線
    ''' <summary>
    ''' Records the current font of TextBox1 and shows it. Each click overwrites the fields, so
    ''' "original" means the font at the latest click, not at startup.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Each property is read from the live font at click time, so the snapshot reflects every
        ' size, style and family change the radio buttons have made so far.
        oldname = TextBox1.Font.Name
        ' The implicit Single-to-Integer conversion rounds to the nearest whole number, and halves
        ' go to the even neighbour. A 9.75 pt font is stored as 10, and a 10.5 pt font as 10.
        oldsz = TextBox1.Font.Size
        oldbold = TextBox1.Font.Bold
        oldItalic = TextBox1.Font.Italic
        oldunderline = TextBox1.Font.Underline
        oldstrikeout = TextBox1.Font.Strikeout
        ' Restarting msg here drops the previous click's report. The text begins with one space,
        ' so the first line of the message box is shifted by one character.
        msg = " "
        msg = msg & "原fontname為:" & oldname & vbCrLf
        msg = msg & "原fontsize為:" & oldsz & vbCrLf
        ' & turns each Boolean into True or False, so a bold font gives a line ending in True and
        ' the others ending in False.
        msg = msg & "原fontbold為:" & oldbold & vbCrLf
        msg = msg & "原fontItalic為:" & oldItalic & vbCrLf
        msg = msg & "原fontunderline為:" & oldunderline & vbCrLf
        msg = msg & "原fontoldstrikeout為:" & oldstrikeout & vbCrLf
        ' Modal: the handler does not return until the user closes the box.
        MessageBox.Show(msg, "文字方塊的改變前資籵")
    End Sub


    ''' <summary>
    ''' Runs on every CheckedChanged, both when RadioButton1 becomes checked and when it is cleared.
    ''' It does not test Checked, so clearing it also reapplies its own size.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Keeps the current typeface and style and changes the size alone.
        ' The Text must stay a number CSng accepts, for example "12" gives 12.0. A label such as
        ' "12pt" throws InvalidCastException.
        TextBox1.Font = New Font(TextBox1.Font.Name, CSng(RadioButton1.Text), TextBox1.Font.Style)

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Same rebuild as RadioButton1's handler, reading RadioButton2's label instead.
        ' RadioButton10 to RadioButton12 read the same label when this button is checked.
        TextBox1.Font = New Font(TextBox1.Font.Name, CSng(RadioButton2.Text), TextBox1.Font.Style)
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ' Third size button, with the same rules as the first two. Its label also feeds the family
        ' handlers when it is the checked size button.
        TextBox1.Font = New Font(TextBox1.Font.Name, CSng(RadioButton3.Text), TextBox1.Font.Style)
    End Sub


    ''' <summary>
    ''' Also runs when RadioButton4 is cleared, and since Checked is not tested, bold is applied
    ''' then as well. Example of the mask: an italic underlined font (2 Or 4 = 6) And (Underline Or
    ''' Strikeout = 12) keeps 4, and Or Bold (1) gives 5, so the font becomes bold underlined and
    ''' italic is dropped.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ' New Font(Font, FontStyle) keeps the family and size of the current font. Its underline or
        ' strikeout is carried over, so the 底線或刪除線 choice stays while its button is checked.
        TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Bold Or (TextBox1.Font.Style And (Drawing.FontStyle.Underline Or Drawing.FontStyle.Strikeout)))
    End Sub

    ''' <summary>
    ''' Same mask as RadioButton4. A bold font with strikeout (1 Or 8 = 9) And 12 leaves 8, and Or
    ''' Italic (2) gives 10, so it becomes italic with strikeout.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ' Sets italic in place of bold, keeping the family, size, underline and strikeout.
        TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or (TextBox1.Font.Style And (Drawing.FontStyle.Underline Or Drawing.FontStyle.Strikeout)))
    End Sub

    ''' <summary>
    ''' Sets both bold and italic, keeping the underline and strikeout bits. A plain underlined font
    ''' (4) becomes 2 Or 1 Or 4 = 7.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or Drawing.FontStyle.Bold Or (TextBox1.Font.Style And (Drawing.FontStyle.Underline Or Drawing.FontStyle.Strikeout)))
    End Sub

    ''' <summary>
    ''' A font that is only bold (1) masks to 0, so the result is plain Regular. A bold underlined
    ''' font (5) keeps only 4.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ' Regular is 0, so this clears bold and italic and keeps underline or strikeout.
        TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Regular Or (TextBox1.Font.Style And (Drawing.FontStyle.Underline Or Drawing.FontStyle.Strikeout)))
    End Sub

    ''' <summary>
    ''' Unlike RadioButton4 to RadioButton7, this does not keep the current style bits. It builds
    ''' the whole style from whichever style button is checked, plus Underline, so any strikeout on
    ''' the font is lost. It also runs when RadioButton8 is cleared, reapplying underline then.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' Style buttons are tested in the order 4, 5, 6, and the first checked one decides. When
        ' none of them is checked, the else branch applies.
        If RadioButton4.Checked = True Then
            ' A bold font with strikeout (1 Or 8 = 9) becomes Bold Or Underline = 5 here, so
            ' strikeout is gone.
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline)
        ElseIf RadioButton5.Checked = True Then
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or Drawing.FontStyle.Underline)
        ElseIf RadioButton6.Checked = True Then
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or Drawing.FontStyle.Bold Or Drawing.FontStyle.Underline)
        Else
            ' Reached when RadioButton7 or no style button is checked. Underline alone (4) also
            ' clears any bold or italic still on the font.
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Underline)
        End If
    End Sub


    ''' <summary>
    ''' Mirrors RadioButton8's handler with Strikeout in place of Underline. The style is rebuilt
    ''' from the checked style button, so any underline on the font is lost, and the handler also
    ''' runs when RadioButton9 is cleared.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton4.Checked = True Then
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Bold Or Drawing.FontStyle.Strikeout)
        ElseIf RadioButton5.Checked = True Then
            ' An italic underlined font (2 Or 4 = 6) with RadioButton5 checked becomes Italic Or
            ' Strikeout = 10, so underline is gone.
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or Drawing.FontStyle.Strikeout)
        ElseIf RadioButton6.Checked = True Then
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Italic Or Drawing.FontStyle.Bold Or Drawing.FontStyle.Strikeout)
        Else
            ' With RadioButton7 or no style button checked, the result is Strikeout alone (8),
            ' clearing bold and italic.
            TextBox1.Font = New Font(TextBox1.Font, Drawing.FontStyle.Strikeout)
        End If

    End Sub

    ''' <summary>
    ''' Takes the typeface name from RadioButton10's label, so that label must name a font family.
    ''' The size comes from the first checked of RadioButton1 to RadioButton3. Like the other
    ''' handlers it runs when cleared too and does not test Checked.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged


        ' With RadioButton13 checked, the size it set stays. The current style is kept.
        If RadioButton1.Checked Then
            ' The size buttons are tested before RadioButton13, so a checked size button's label
            ' wins. If RadioButton1 is labelled 10 and checked, the new font is this family at 10
            ' pt.
            TextBox1.Font = New Font(RadioButton10.Text, CSng(RadioButton1.Text), TextBox1.Font.Style)
        ElseIf RadioButton2.Checked Then
            TextBox1.Font = New Font(RadioButton10.Text, CSng(RadioButton2.Text), TextBox1.Font.Style)
        ElseIf RadioButton3.Checked Then
            TextBox1.Font = New Font(RadioButton10.Text, CSng(RadioButton3.Text), TextBox1.Font.Style)
        Else
            ' If() joins a Single and an Integer, so its result is a Single. With no size button
            ' and RadioButton13 unchecked, the font drops to 12 pt even if the current font was
            ' larger.
            TextBox1.Font = New Font(RadioButton10.Text, If(RadioButton13.Checked, TextBox1.Font.Size, 12), TextBox1.Font.Style)
        End If

    End Sub

    ''' <summary>
    ''' Same selection as RadioButton10's handler, but RadioButton11's label names the family.
    ''' Clearing this button also reapplies its family.
    ''' </summary>
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged


        If RadioButton1.Checked Then
            TextBox1.Font = New Font(RadioButton11.Text, CSng(RadioButton1.Text), TextBox1.Font.Style)
        ElseIf RadioButton2.Checked Then
            TextBox1.Font = New Font(RadioButton11.Text, CSng(RadioButton2.Text), TextBox1.Font.Style)
        ElseIf RadioButton3.Checked Then
            TextBox1.Font = New Font(RadioButton11.Text, CSng(RadioButton3.Text), TextBox1.Font.Style)
        Else
            ' Same 12 pt fallback as RadioButton10's handler when neither a size button nor
            ' RadioButton13 is checked.
            TextBox1.Font = New Font(RadioButton11.Text, If(RadioButton13.Checked, TextBox1.Font.Size, 12), TextBox1.Font.Style)
        End If

    End Sub

    ''' <summary>
    ''' Third family button, with the same logic as RadioButton10 and RadioButton11 except that
    ''' RadioButton12's label names the family.
    ''' </summary>
    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged

        If RadioButton1.Checked Then
            TextBox1.Font = New Font(RadioButton12.Text, CSng(RadioButton1.Text), TextBox1.Font.Style)
        ElseIf RadioButton2.Checked Then
            TextBox1.Font = New Font(RadioButton12.Text, CSng(RadioButton2.Text), TextBox1.Font.Style)
        ElseIf RadioButton3.Checked Then
            TextBox1.Font = New Font(RadioButton12.Text, CSng(RadioButton3.Text), TextBox1.Font.Style)
        Else
            TextBox1.Font = New Font(RadioButton12.Text, If(RadioButton13.Checked, TextBox1.Font.Size, 12), TextBox1.Font.Style)
        End If

    End Sub

    ''' <summary>
    ''' Builds reference text on the Button control's properties, methods and events, one
    ''' vbCrLf-ended line at a time, then shows it and copies it into TextBox1. The help buttons
    ''' below follow the same pattern for other controls.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The local msg hides the field, so the font report kept by Button1_Click is untouched.
        Dim msg As String = ""
        msg = msg & "button 常用屬性 : " & vbCrLf
        msg = msg & "anchor : 容器邊緣" & vbCrLf
        msg = msg & "autosize : 自動調整大小" & vbCrLf
        msg = msg & "backcolor : 按鍵背景顏色btn.backcolor = color.blue" & vbCrLf
        ' Each doubled quote inside the literal yields one quote character, so the shown text has
        ' the path in quotes.
        msg = msg & "backgroundimage : 背景影像btn.backgroundimage = image.formfile( ""a:\abc.jpg"")" & vbCrLf
        msg = msg & "dock : 停駐父容器控制項的方式" & vbCrLf
        msg = msg & "enable : 是否能被按下 ture and false" & vbCrLf
        msg = msg & "flatstyle : 控制項的平面樣式 flat(平面) prpup(先平面再3d) standard(為3d) system(由作業系統決定)" & vbCrLf
        msg = msg & "font : 字型 btn.font=new font(""微軟正黑體"",12,fontstyle.bold)" & vbCrLf
        msg = msg & "forecolor : 前景顏色(按鍵字體顏色)" & vbCrLf
        msg = msg & "image : 按鍵影像  btn.image=image.formfile( ""a:\abc.jpg"")" & vbCrLf
        msg = msg & "imagealign : 影像對齊方式" & vbCrLf
        msg = msg & "imageindex : 影像清單索引值  如 : btn.imageindex=0 須先設定好imagelist才有意義否則為-1" & vbCrLf
        msg = msg & "imagekey : imagelist中影像索引名稱,也就是索引鍵存取子" & vbCrLf
        msg = msg & "imagelist : 取得控制項所顯示影像的imagelist" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "textalign : 文字的對齊方式" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        ' A row of = signs separates the property, method and event sections. The other help
        ' buttons reuse the same separator.
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "button 常用方法 : " & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide() : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "button 常用事件 : " & vbCrLf
        msg = msg & "click  " & vbCrLf
        msg = msg & "textchanged" & vbCrLf

        ' MessageBox.Show blocks until the box is closed, so TextBox1 is filled only afterwards.
        ' The text then shows in whatever font the radio buttons last set, and it replaces
        ' anything the user typed.
        MessageBox.Show(msg, "其他項目指令說明")
        ' Setting Text raises TextBox1.TextChanged, whose handler does nothing.
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern as Button2_Click, for the ComboBox control. The dropdownstyle entry is split
    ''' over two lines of text.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim msg As String = ""
        msg = msg & "combobox 常用屬性 : " & vbCrLf
        msg = msg & "datasource : 資料來源 " & vbCrLf
        msg = msg & "dropdownstyle : 1.comboboxstyle.simple 永遠單行顯示 2.comboboxstyle.dropdown 下拉可輸入文字" & vbCrLf
        msg = msg & "dropdownstyle : 3.comboboxstyle.dropdownlist 下拉不可輸入文字" & vbCrLf
        msg = msg & "flatstyle : 控制項的平面樣式 flat(平面) prpup(先平面再3d) standard(為3d) system(由作業系統決定)" & vbCrLf
        msg = msg & "items : 清單項目集合 cbo.items.count可取得清單項目總數" & vbCrLf
        msg = msg & "selectedindex : 選取項目的整數索引值" & vbCrLf
        msg = msg & "selecteditem : 選取的清單項目" & vbCrLf
        msg = msg & "selectedvalue : 選取的清單項目(同上)" & vbCrLf
        msg = msg & "sorted : 是否排序 (datasource不用使用方何)" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "combobox 常用方法 : " & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide() : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "items.add(item) : 將item加入清單項目中" & vbCrLf
        msg = msg & "items.clear() : 所有清單項目清除" & vbCrLf
        msg = msg & "items.insert(index,item) : index索引位置插入item項目" & vbCrLf
        msg = msg & "items.remove(obj) : obj 相等內容的項目移除" & vbCrLf
        msg = msg & "items.removeat(index) : index索引位置項目移除" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "combobox 常用事件 : " & vbCrLf
        msg = msg & "selectedindexchanged  " & vbCrLf
        msg = msg & "selectedvaluechanged" & vbCrLf
        msg = msg & "textchanged" & vbCrLf

        ' Every help button uses this same caption, so the title does not say which control is
        ' described.
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the Label control: properties, then methods, then events.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim msg As String = ""
        msg = msg & "label 常用屬性 : " & vbCrLf
        msg = msg & "autosize : 自動調整大小" & vbCrLf
        msg = msg & "autoellipsis : 超過大小則以省略字元代替 (...)" & vbCrLf
        msg = msg & "backcolor : 按鍵背景顏色lab.backcolor = color.blue" & vbCrLf
        ' The doubled quotes again produce single quote characters around the example path.
        msg = msg & "backgroundimage : 背景影像lab.backgroundimage = image.formfile( ""a:\abc.jpg"")" & vbCrLf
        msg = msg & "font : 字型lab.font=new font(""微軟正黑體"",12,fontstyle.bold)" & vbCrLf
        msg = msg & "forecolor : 前景顏色(按鍵字體顏色)" & vbCrLf
        msg = msg & "imagealign : 影像對齊方式" & vbCrLf
        msg = msg & "tag : 使用者定義資料可視為第二判斷物件內容方式" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "textalign : 文字的對齊方式" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "label 常用方法 : " & vbCrLf
        msg = msg & "resettext(): 清除控制項的顯示文字" & vbCrLf
        msg = msg & "hide() : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "label 常用事件 : " & vbCrLf
        msg = msg & "click  " & vbCrLf
        msg = msg & "mousemove" & vbCrLf
        msg = msg & "mouseleave" & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the TextBox control, which is also the control that receives this text.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim msg As String = ""
        msg = msg & "textbox 常用屬性 : " & vbCrLf
        ' vbCrLf sits inside this entry, so the example breaks across two lines after new
        ' string(). The doubled quotes put one quote around each word.
        msg = msg & "autocompletecustomsource : txt.autocompletecustomsource.addrange(new string()" & vbCrLf & "{" & """asus"",""apple"",""amazon"" })" & vbCrLf
        msg = msg & "autocompletesource : 自動完成來源,autocompletesource列舉型別的其中一個值" & vbCrLf
        msg = msg & "autocompletesource : Txt.AutoCompleteSource = AutoCompleteSource.CustomSource" & vbCrLf
        msg = msg & "autocompletemode : 表示文字方塊的文字完成行為,有自動完成功能模式" & vbCrLf
        msg = msg & "autocompletemode : txt.AutoCompleteMode = AutoCompleteMode.SuggestAppend" & vbCrLf
        msg = msg & "lines : 控制項的文字行數" & vbCrLf
        msg = msg & "maxlength : 最大長度,限制可輸入字元數" & vbCrLf
        msg = msg & "multiline : 是否可多行顯示及輸入 false則只能單行輸入" & vbCrLf
        ' The doubled quotes give a quoted asterisk in the shown text.
        msg = msg & "passwordchar : 輸入密碼所要顯示的字元 如 : txt.passwordchar= ""*""" & vbCrLf
        msg = msg & "readonly : 是否為唯讀" & vbCrLf
        msg = msg & "scrollbars : 顯示捲軸, none(不顯示)   horizontal(顯示水平)   vertical(顯示垂直)   both(兩者)   auto(自動)" & vbCrLf
        msg = msg & "shortcusenabled : 是否能執行快速鍵功能 如 : Ctrl+c (複製)" & vbCrLf
        msg = msg & "usesystempasswordchar : 系統預設密碼字元樣式" & vbCrLf
        msg = msg & "backcolor : 按鍵背景顏色btn.backcolor = color.blue" & vbCrLf
        msg = msg & "forecolor : 前景顏色(按鍵字體顏色)" & vbCrLf
        msg = msg & "enable : 是否能被按下 ture and false" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "textbox  常用方法 : " & vbCrLf
        msg = msg & "copy() : 文字方塊選取內容複製至剪貼簿" & vbCrLf
        msg = msg & "cut()    : 文字方塊選取內容剪貼至剪貼簿" & vbCrLf
        msg = msg & "paste() : 剪貼簿貼上取代文字方塊選取內容" & vbCrLf
        msg = msg & "undo() : 復原" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "resettext() : 清除文字方塊顯示的文字" & vbCrLf
        msg = msg & "hide()   : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "textbox  常用事件 : " & vbCrLf
        msg = msg & "click  " & vbCrLf
        msg = msg & "textchanged" & vbCrLf
        msg = msg & "multilinechanged : multiline屬性值改變" & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the ToolTip component, with properties, methods and a single event.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim msg As String = ""
        msg = msg & "tooltip 常用屬性 : " & vbCrLf
        msg = msg & "active: 是否啟用 true才會出現提示文字訊息" & vbCrLf
        msg = msg & "automaticdelay : 自動延遲" & vbCrLf
        msg = msg & "autopopdelay : 停在指示工具提示顯示的時間" & vbCrLf
        msg = msg & "initiadelay : 靜止於工具提示區內的時間長度" & vbCrLf
        msg = msg & "isballoon : 汽球型式顯  true才會顯示" & vbCrLf
        msg = msg & "reshowdelay : 移至另一個工具的時間間隔" & vbCrLf
        msg = msg & "tooltipicon : 顯示的圖示  error( 打x )  info( i 驚嘆號) none(無)  warning(三角型)" & vbCrLf
        ' The tooltip-title example appears as a quoted string because of the doubled quotes.
        msg = msg & "tooltiptitle : 工具提示的標題 如: tl.ToolTipTitle = ""Windows Vista""" & vbCrLf
        msg = msg & "useanimation : 動畫效果" & vbCrLf
        msg = msg & "usefading : 淡出效果" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "tooltip  常用方法 : " & vbCrLf
        msg = msg & "gettooltip(control) : 擷取指定control控制項的工具提示文字" & vbCrLf
        msg = msg & "settooltip(control,caption)   : 設定control控制項所要顯示的caption標題文字" & vbCrLf
        ' Second line for settooltip, showing a call with a quoted caption. The doubled quotes
        ' again yield single ones.
        msg = msg & "settooltip(control,caption)   : 如: Tl.SetToolTip(BtnOk, ""按下[確定]鈕以執行驗證動作"")" & vbCrLf
        msg = msg & "removeall() : 移除控制項的工具提示文字" & vbCrLf
        msg = msg & "hide()   : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "tooltip  常用事件 : " & vbCrLf
        msg = msg & "popup : 當工具提示文字顯示之前會觸發此事件  " & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the CheckBox control, covering both two-state and three-state check events.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim msg As String = ""
        msg = msg & "checkbox 常用屬性 : " & vbCrLf
        msg = msg & "appearance : 外觀, button(按鍵外觀)  normal(核取方塊外觀)" & vbCrLf
        msg = msg & "checked : 是否巳核取 true為巳核取" & vbCrLf
        msg = msg & "checkstate : 核取方塊的狀態樣式 checked(巳核取)  unchecked(未核取)   indeterminate(不確定) " & vbCrLf
        msg = msg & "flatstyle : 控制項的平面樣式 flat(平面) prpup(先平面再3d) standard(為3d) system(由作業系統決定)" & vbCrLf
        msg = msg & "threestate : 為True時支援三種核取狀態(巳核取,未核取,不確定) False則為二種選擇" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "checkbox  常用方法 : " & vbCrLf
        msg = msg & "focus(): 取得輸入焦點" & vbCrLf
        msg = msg & "hide() : 隱 " & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "checkbox  常用事件 : " & vbCrLf
        msg = msg & "checkedchanged :  checked屬性變更(二項選擇)" & vbCrLf
        msg = msg & "checkstatechanged : checkstate屬性變更(三項選擇)" & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the RadioButton control, the same control type the form uses for size,
    ''' style and family choices.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim msg As String = ""
        msg = msg & "radiobutton 常用屬性 : " & vbCrLf
        msg = msg & "appearance : 外觀, button(按鍵外觀)  normal(圈選按鍵外觀)" & vbCrLf
        msg = msg & "checked : 是否巳核取 true為巳核取" & vbCrLf
        msg = msg & "flatstyle : 控制項的平面樣式 flat(平面) prpup(先平面再3d) standard(為3d) system(由作業系統決定)" & vbCrLf
        msg = msg & "name : 名稱" & vbCrLf
        msg = msg & "text : 顯示的文字" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "radiobutton 常用方法 : " & vbCrLf
        msg = msg & "focus(): 取得輸入焦點" & vbCrLf
        msg = msg & "hide() : 隱 " & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "radiobutton  常用事件 : " & vbCrLf
        msg = msg & "checkedchanged :  checked屬性變更(二項選擇)" & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the ListBox control. Unlike most help buttons, there is no blank line
    ''' before the message box, which makes no difference.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim msg As String = ""
        msg = msg & "listbox 常用屬性 : " & vbCrLf
        msg = msg & "borderstyle  : 框線的類型,fixed3d  fixedsingle   none 等" & vbCrLf
        ' The array example uses doubled quotes around each item and ends with a closing
        ' parenthesis in the text.
        msg = msg & "datasouce: listbox.datasource=new string() {""asus"",""apple"",""amazon"" })" & vbCrLf
        msg = msg & "enabled  : 是否能被點選  true表示可以" & vbCrLf
        msg = msg & "formatstring : listbox.formatstring=""c2""表示貨幣格式其小數位數為2" & vbCrLf
        msg = msg & "items  : 清單項目集合, listbox.items.count 取得清單項目總數" & vbCrLf
        msg = msg & "multicolumn  : ture則表支援多個資料行" & vbCrLf
        msg = msg & "name  : 名稱" & vbCrLf
        msg = msg & "selectedindex    : 取得或設定清單方塊中選取項目的索引值" & vbCrLf
        msg = msg & "selectedindices : 如果是多重選取清單方塊項目則會回傳集合, listbox.selectedindices.count選取項目個數" & vbCrLf
        msg = msg & "selecteditem     : 目前清單方塊內的選取項目" & vbCrLf
        msg = msg & "selecteditems   : 目前清單方塊內的多個選取項目的集合" & vbCrLf
        msg = msg & "selectionmode : 選取項目的方法 one(只能選一個)   multisimple(不用按Shift或Ctrl就可選取多個項目)  " & vbCrLf
        msg = msg & "selectionmode : multiextended(須按Shift或Ctrl來選取多個項目)" & vbCrLf
        msg = msg & "sorted               : 是否排序 " & vbCrLf
        msg = msg & "visible               : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listbox  常用方法 : " & vbCrLf
        msg = msg & "items.add(item)  : 將item加入清單項目中" & vbCrLf
        msg = msg & "items.clear()         : 所有清單項目清除" & vbCrLf
        msg = msg & "items.insert(index,item) : index索引位置插入item項目,index為整數值,item為obj資料型別" & vbCrLf
        msg = msg & "items.remove(obj) : obj 相等內容的項目移除" & vbCrLf
        msg = msg & "items.removeat(index) : index索引位置項目移除,index為整數值" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide()   : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listbox  常用事件 : " & vbCrLf
        msg = msg & "selectedindexchanged  " & vbCrLf
        msg = msg & "selectedvaluechanged" & vbCrLf
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg

    End Sub

    ''' <summary>
    ''' Same pattern for ListView and ListViewItem. Several entries end in a colon with nothing
    ''' after it, so those lines show only the member name.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim msg As String = ""
        msg = msg & "listview 常用屬性 : " & vbCrLf
        msg = msg & "activation : standard(按兩下,滑鼠移至不會反應)   oneclick(按一下)  twoclick (按兩下,滑鼠移至有反應) " & vbCrLf
        msg = msg & "largeimagelist  : 大圖示" & vbCrLf
        msg = msg & "smallimagelist  : 小圖示" & vbCrLf
        msg = msg & "view : 五種檢視 largeicon(大圖示)  details(不含圖示的詳細清單)   smallicon(小圖示)   list (清單)  tile(大圖示+詳細清單) " & vbCrLf
        msg = msg & "items(n).subitems : n項目的所有子項目集合" & vbCrLf
        msg = msg & "items(n).imageindex : 設定n項目的影像索引編號" & vbCrLf
        msg = msg & "columns : 取得或設定顯示的所有資料行欄位的集合" & vbCrLf
        msg = msg & "checkboxes : 是否顯示核取方塊" & vbCrLf
        msg = msg & "selecteditems : 取得清單檢視內的多個選取項目的集合" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listview   常用方法 : " & vbCrLf
        msg = msg & "clear() : " & vbCrLf
        msg = msg & "sort() : " & vbCrLf
        msg = msg & "items.add(item) : " & vbCrLf
        msg = msg & "items.clear() : " & vbCrLf
        msg = msg & "item.insert(index,item) : " & vbCrLf
        msg = msg & "items.remove(obj) : " & vbCrLf
        msg = msg & "items.removeat(obj) : " & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listview   常用事件 : " & vbCrLf
        msg = msg & "columnclick : 資料欄位被按一下時" & vbCrLf
        msg = msg & "itemactive  : 清單檢視控制項,項目啟動時" & vbCrLf
        msg = msg & "itemcheck : 選取項目改變時 " & vbCrLf
        msg = msg & "itemselectionchanged : 巳選取狀態改變時  " & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listviewitem   常用屬性 : " & vbCrLf
        msg = msg & "subitems : 子項目集合" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "listviewitem   常用方法 : " & vbCrLf
        msg = msg & "listviewitem(a) : " & vbCrLf
        msg = msg & "subitems.add(a) : 加入子項目a , a為字串" & vbCrLf
        msg = msg & "subitems.clear() : 移除子項目" & vbCrLf
        msg = msg & "subitems.insert(index,item) : " & vbCrLf
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for TreeView and TreeNode, in five sections separated by the = rows.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim msg As String = ""
        msg = msg & "treeview 常用屬性 : " & vbCrLf
        msg = msg & "imageindex : 影像索引編號" & vbCrLf
        msg = msg & "linecolor : 節點的線條顏色 treeview1.linecolor=color.blue" & vbCrLf
        msg = msg & "nodes : 取得樹狀檢視控制項節點的集合" & vbCrLf
        msg = msg & "nodes(n).fullpath : n節點到目前樹狀節點的路徑" & vbCrLf
        msg = msg & "nodes(n).text : n節點樹狀節點顯示名稱" & vbCrLf
        msg = msg & "pathseparator : 傳回路徑字串的分隔符號=>預設為\字元" & vbCrLf
        msg = msg & "showlines : 同層級節點及父節點和子節點是否要顯示連接線" & vbCrLf
        msg = msg & "shownodetooltips : 是否要在節點顯示工具提示訊息" & vbCrLf
        msg = msg & "showplusminus : 是否要在節點旁顯示加號或減號 ,ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "selectedimageindex : 影像清單索引值" & vbCrLf
        msg = msg & "selectednode : 取得或設定目前在樹狀控制項中,選取的樹狀節點" & vbCrLf
        msg = msg & "visiblecount : 取得樹狀檢視結構中完整可見的樹狀節點數" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "treeview  常用方法 : " & vbCrLf
        ' Three lines contrast adding nodes at the first level with adding them under nodes(0) and
        ' nodes(1).
        msg = msg & "nodes.add(name) : 在第一層的第一節點增加一個name節點" & vbCrLf
        msg = msg & "nodes(0).nodes.add(name) : 在第二層的第一節點增加一個name節點" & vbCrLf
        msg = msg & "nodes(1).nodes.add(name) : 在第二層的第二節點增加一個name節點" & vbCrLf
        msg = msg & "nodes.remove(node) : " & vbCrLf
        msg = msg & "beginupdate() : 停止任何treeview的重新繪製作業" & vbCrLf
        msg = msg & "endupdate() : 啟用任何treeview的重新繪製作業" & vbCrLf
        msg = msg & "collapseall() : 收合treeview的所有樹狀節點" & vbCrLf
        msg = msg & "expandall() : 展開treeview的所有樹狀節點" & vbCrLf
        msg = msg & "getnodecount(subtree) : 取得treeview節點數,若subtree為fasle則表示計算會不包含子節點數" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "treeview 常用事件 : " & vbCrLf
        msg = msg & "aftercollapse 及 beforecollapse : " & vbCrLf
        msg = msg & "afterexpand 及 beforeexpand: " & vbCrLf
        msg = msg & "afterselect : " & vbCrLf
        msg = msg & "beforeselect : " & vbCrLf
        msg = msg & "nodemouseclick : 滑鼠按一下節點" & vbCrLf
        msg = msg & "nodemousedoubleclick : 滑鼠按二下節點" & vbCrLf
        msg = msg & "nodemousehover : 滑鼠停留在節點時" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "treenode 常用屬性 : " & vbCrLf
        msg = msg & "checkde : 是否核取狀態" & vbCrLf
        msg = msg & "firstnode : 第一個子樹狀節點" & vbCrLf
        msg = msg & "lastnode : 最後一個子樹狀節點" & vbCrLf
        msg = msg & "nextnode : 下一個同一階層的樹狀節點" & vbCrLf
        msg = msg & "prevnode : 上一個同一階層的樹狀節點" & vbCrLf
        msg = msg & "fullpath : 取得節點所在路徑" & vbCrLf
        msg = msg & "isselected : 節點是否為選取狀態, true表示巳選取" & vbCrLf
        msg = msg & "text : 節點要顯示的文字" & vbCrLf
        msg = msg & "treeview : treenode指定給treeview" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "treenode 常用方法 : " & vbCrLf
        msg = msg & "collapse() : 收合樹狀節點" & vbCrLf
        msg = msg & "expand() : 展開樹狀節點" & vbCrLf
        msg = msg & "enpandall() : 展開所有樹狀節點" & vbCrLf
        msg = msg & "toggle() : 切換樹狀節點的收合展開" & vbCrLf
        msg = msg & "remove() : 移除樹狀檢視控制項中目前的樹狀節點" & vbCrLf
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub
    ''' <summary>
    ''' Same pattern for the PictureBox control, with one line per sizemode value.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim msg As String = ""
        msg = msg & "picturebox 常用屬性 : " & vbCrLf
        msg = msg & "image : 顯示控制項的圖片" & vbCrLf
        ' The resource name appears only inside the text; this handler loads no image.
        msg = msg & "imagelocation : 影像來源,如網址或當地PictureBox1.Image = My.Resources.PG20259" & vbCrLf
        msg = msg & "sizemode : 共五種autosize,centerimage,normal,stretchimage,zoon" & vbCrLf
        msg = msg & "sizemode : autosize=>將圖片方塊控制項調整和圖片一樣" & vbCrLf
        msg = msg & "sizemode : centerimage=>圖片置中超過會被裁剪" & vbCrLf
        msg = msg & "sizemode : normal=>對齊左上角超過會被裁剪" & vbCrLf
        msg = msg & "sizemode : stretchimage=>將圖片調整成方塊控制項大小" & vbCrLf
        msg = msg & "sizemode : zoon=>不管縮放均維持圖示大小比例" & vbCrLf
        msg = msg & "visible : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "picturebox  常用方法 : " & vbCrLf
        msg = msg & "load(url)  : url為當地或網路位址 picturebox1.load( ""a:\abc.jpg"")" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide()   : 隱" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "picturebox  常用事件 : " & vbCrLf
        msg = msg & "click  " & vbCrLf
        msg = msg & "loadcompleted : 載入完成時" & vbCrLf
        msg = msg & "loadprogresschanged : 載入期間" & vbCrLf
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the NotifyIcon component, covering balloon-tip members and events.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim msg As String = ""
        msg = msg & "notifyicon 常用屬性 : " & vbCrLf
        msg = msg & "balloontipicon : 設定或取得提示汽球的圖示NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info" & vbCrLf
        msg = msg & "balloontiptext  : 設定或取得控制項目所顯示的文字" & vbCrLf
        msg = msg & "balloontiptitle  : 設定或取得控制項目所顯示的標題(抬頭)" & vbCrLf
        msg = msg & "icon : 如 tooltipicon.info 可顯示資訊圖示,none(無圖示)  warning(警告圖示)   error(錯誤圖示)" & vbCrLf
        msg = msg & "text  : 滑鼠停留在圖示所要顯示的文字" & vbCrLf
        msg = msg & "contextmenustrip  : 滑鼠右鍵所顯示的功能表,以ContextMenuStrip來設定 如:NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1 " & vbCrLf
        msg = msg & "visible  : ture顯示  flase則不顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "notifyicon  常用方法 : " & vbCrLf
        ' The 5000 in the text is the example duration for the balloon tip, given with its meaning
        ' in seconds.
        msg = msg & "showballoontip(n)  : n為汽球持續時間 5000代表5秒" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "notifyicon  常用事件 : " & vbCrLf
        msg = msg & "balloontipclicked : 提示汽球被選時會觸發此事件" & vbCrLf
        msg = msg & "balloontipclosed  : 提示汽球關閉時會觸發此事件" & vbCrLf
        msg = msg & "balloontipshown : 顯示提示汽球時會觸發此事件 " & vbCrLf
        msg = msg & "doubleclick : 小圖示被點兩下會觸發此事件  " & vbCrLf
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Opens the second form instead of showing help text.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Form2 is the VB default instance. Show on a form that is already visible opens no second
        ' window, and Activate brings it to the front and gives it focus.
        Form2.Show()
        Form2.Activate()
    End Sub

    ''' <summary>
    ''' Runs on every resize of the form, including the first layout, and moves and widens TextBox1
    ''' against Button1's width.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Left is set from Button1's width, not its position. With Button1 120 px wide and a
        ' client width of 800, the box starts at x = 120 and gets width 680, so its right edge
        ' lands at 800.
        TextBox1.Left = Button1.Width
        ' ClientSize leaves out the borders, so the box's right edge meets the client area's.
        Dim boxWidth As Integer = Me.ClientSize.Width - Button1.Width
        ' Width is only set when boxWidth is positive.
        If boxWidth > 0 Then TextBox1.Width = boxWidth Else TextBox1.Height = Me.Width
    End Sub

    ''' <summary>
    ''' Empty, though it runs each time a help button or the user changes the text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Handles Click rather than CheckedChanged, so it runs on every click, even when RadioButton13
    ''' is already checked, and the user can enter a new size again.
    ''' </summary>
    Private Sub RadioButton13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton13.Click
        Dim fontSize As Integer
        ' The Integer 22 is passed as the default response and appears as 22 in the box. Cancel
        ' returns an empty string.
        Dim input As String = InputBox("請自行輸入字型大小 : ", "自己設定字型大小", 22)
        ' Empty, non-numeric or decimal input such as 12.5 fails Integer.TryParse. Zero and
        ' negative sizes are also rejected, since a Font needs a size above zero. In either case
        ' the label and the font stay as they were.
        If Not Integer.TryParse(input, fontSize) OrElse fontSize <= 0 Then Exit Sub
        ' The Integer is converted to its digits, so an accepted 22 makes the label read 22 until
        ' the next accepted entry.
        RadioButton13.Text = fontSize
        ' Re-reads the number from the label through CSng, and like the other size buttons keeps
        ' the current typeface and style.
        TextBox1.Font = New Font(TextBox1.Font.Name, CSng(RadioButton13.Text), TextBox1.Font.Style)
    End Sub

    ''' <summary>
    ''' Empty. The custom size is handled in the Click handler, and the family buttons only read
    ''' RadioButton13.Checked.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
    End Sub

    ''' <summary>
    ''' Same pattern as the other help buttons, for the GroupBox control.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim msg As String = ""
        msg = msg & "Groupbox 常用屬性 : " & vbCrLf
        msg = msg & "autosize : 設定控制項是否自動調整本身的大小,以符合其內容(true false)" & vbCrLf
        msg = msg & "autosizemode  : 自動調整大小的模式 growandshrink(縮放以符合內容大小   growonly(增大來符合大小)等" & vbCrLf
        msg = msg & "controls  : 取得群組方塊控制項區域內所有的控制項集合" & vbCrLf
        msg = msg & "text  : 群組方塊的標題文字" & vbCrLf
        msg = msg & "visible  : ture顯示  false則隱藏" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Groupbox  常用方法 : " & vbCrLf
        msg = msg & "controls.add(control)  : 控制項加入群組方塊集合中" & vbCrLf
        msg = msg & "controls.clear()         :  移除控制項" & vbCrLf
        msg = msg & "controls.remove(control) : 控制項control從群組方塊集合中移除" & vbCrLf
        msg = msg & "items.remove(obj) : obj 相等內容的項目移除" & vbCrLf
        msg = msg & "items.removeat(index) : index索引位置項目移除,index為整數值" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide()   : 隱藏" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Groupbox  常用事件 : " & vbCrLf
        msg = msg & "controladded : 控制項加入時會觸發此事件" & vbCrLf
        msg = msg & "resize  : 重新調整大小時會觸發此事件" & vbCrLf
        msg = msg & "textchanged : text屬性發生變更時會觸發此事件 " & vbCrLf

        ' As elsewhere, the text goes into TextBox1 only after the modal box is closed.
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for the Panel control, adding autoscroll and the scroll event to the
    ''' GroupBox-style entries.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim msg As String = ""
        msg = msg & "Panel 常用屬性 : " & vbCrLf
        msg = msg & "autoscroll : 是否出現捲軸" & vbCrLf
        msg = msg & "autosize : 設定控制項是否自動調整本身的大小,以符合其內容(true false)" & vbCrLf
        msg = msg & "autosizemode  : 自動調整大小的模式 growandshrink(縮放以符合內容大小   growonly(增大來符合大小)等" & vbCrLf
        msg = msg & "controls  : 取得群組方塊控制項區域內所有的控制項集合" & vbCrLf
        msg = msg & "visible  : ture顯示  false則隱藏" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Panel  常用方法 : " & vbCrLf
        msg = msg & "controls.add(control)  : 控制項加入嵌板集合中" & vbCrLf
        msg = msg & "controls.clear()         :  移除控制項" & vbCrLf
        msg = msg & "controls.remove(control) : 控制項control從嵌板集合中移除" & vbCrLf
        msg = msg & "items.remove(obj) : obj 相等內容的項目移除" & vbCrLf
        msg = msg & "items.removeat(index) : index索引位置項目移除,index為整數值" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide()   : 隱藏" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Panel  常用事件 : " & vbCrLf
        msg = msg & "scroll : 移動捲軸方塊時會觸發此事件 " & vbCrLf
        msg = msg & "controladded : 控制項加入時會觸發此事件" & vbCrLf
        msg = msg & "resize  : 重新調整大小時會觸發此事件" & vbCrLf

        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub

    ''' <summary>
    ''' Same pattern for TabControl, followed by sections on TabPage properties and methods.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim msg As String = ""
        msg = msg & "Tabcontrol 常用屬性 : " & vbCrLf
        msg = msg & "appearance : normal(標準外觀)    buttons(3d)     flatbuttons(2d)    " & vbCrLf
        msg = msg & "imagelist  : 設定索引標籤影像的imagelist物件" & vbCrLf
        msg = msg & "itemsize  : 設定索引標籤的寬度和高度  tabcontroll.itesize = new size(50,50) " & vbCrLf
        msg = msg & "multiline : 是否允許一列以上的索引標籤 " & vbCrLf
        msg = msg & "selectedindex : 設定或取得巳選取索引標籤的索引" & vbCrLf
        msg = msg & "selecteditab : 設定或取得目前巳選取的索引標籤頁  tabcontroll.selectedtab=tabpage1" & vbCrLf
        msg = msg & "sizemode : 取得或設定顯示的所有資料行欄位的集合" & vbCrLf
        msg = msg & "tabcount : 頁籤數目" & vbCrLf
        msg = msg & "tabpages : 索引標籤頁的tabpages集合" & vbCrLf
        msg = msg & "tabstop : 是否能使用 Tab 鍵來取得輸入焦點" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Tabcontrol    常用方法 : " & vbCrLf
        msg = msg & "tabpages.add(obj) : obj物'件加入至索引標籤中" & vbCrLf
        msg = msg & "tabpages.clear() : 所有的索引標籤頁清除" & vbCrLf
        msg = msg & "tabpages.insert(index,obj) : obj為索引標籤資料型別" & vbCrLf
        msg = msg & "tabpages.remove(obj) : " & vbCrLf
        msg = msg & "controls.add(control) :  將control控制項加入到索引標籤集合中,control為索引標籤資料型別" & vbCrLf
        msg = msg & "focus() : 取得輸入焦點" & vbCrLf
        msg = msg & "hide()   : 隱藏" & vbCrLf
        msg = msg & "show() : 顯示" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Tabcontrol    常用事件 : " & vbCrLf
        msg = msg & "selectedindexchanged : " & vbCrLf
        msg = msg & "selected  : 索引標籤頁巳選取後" & vbCrLf
        msg = msg & "selecting : 索引標籤頁選取時 " & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Tabpage    常用屬性 : " & vbCrLf
        msg = msg & "autoscroll : 是否出現捲軸" & vbCrLf
        msg = msg & "controls : 索引標籤頁上所有控制項集合" & vbCrLf
        msg = msg & "imageindex : 索引標籤頁上所要顯示的影像索引編號" & vbCrLf
        msg = msg & "text : 索引標籤頁所要顯示的文字" & vbCrLf
        msg = msg & "tooltiptext : 索引標籤頁所要顯示的提示文字" & vbCrLf
        msg = msg & "==========================================================" & vbCrLf
        msg = msg & "Tabpage   常用方法 : " & vbCrLf
        msg = msg & "controls.add(control) : 將control控制項加入到索引標籤集合中" & vbCrLf
        msg = msg & "controls.clear() : 索引標籤頁中所有控制項清除" & vbCrLf
        msg = msg & "controls.remove(control) : 將control控制項從索引標籤集合中移除" & vbCrLf
        ' The last help button. Like the others, it shows the modal box first and fills TextBox1
        ' once the box closes.
        MessageBox.Show(msg, "其他項目指令說明")
        TextBox1.Text = msg
    End Sub
End Class
