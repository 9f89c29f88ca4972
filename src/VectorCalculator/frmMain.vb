' Runs a three-dimensional vector calculator form. Vectors A and B are typed into x, y and z text
' boxes. VectorCalculator reads them and writes three results: C, the sum or difference of A and
' B; its length; and D, which is C scaled to unit length. Pasting A or B, swapping them, pressing
' the equals button or toggling optPlus each ends in a call to VectorCalculator, so the outputs
' follow the inputs. Vectors pass through the clipboard as comma-separated text, and strVector
' keeps up to ten such strings as memory slots that buttons fill from the clipboard and copy back
' to it.
Namespace VectorCalculator
Friend Class frmMain

    ''' <summary>
    ''' Memory slots holding vectors as comma-separated text, indices 0 to 10. Slot n is copied out
    ''' by Button n and stored by Button n+10, for n from 1 to 10.
    ''' </summary>
    Friend strVector(10) As String  '記憶用文字列

    Private Sub cmdAPaste_Click(sender As System.Object, e As System.EventArgs) Handles cmdAPaste.Click

        Dim Vector() As String

        '文字列を","で区切る
        Vector = Split(Clipboard.GetText, ",")
        ' An empty clipboard splits into one empty element, which Val reads as 0, so x shows "0".
        If IsArray(Vector) Then '配列に格納できた時
            txtAx.Text = Format(Val(Vector(0)))
        Else
            txtAx.Text = ""
        End If

        ' UBound is the number of commas, so "1,2" gives UBound 1: y becomes "2" and z is blanked
        ' below. Fields after the third are ignored, and Val keeps only the leading number of each
        ' field, so " 3.5abc" gives 3.5.
        If UBound(Vector) > 0 Then '二つ以上の数値
            txtAy.Text = Format(Val(Vector(1)))
        Else
            txtAy.Text = ""
        End If

        If UBound(Vector) > 1 Then '三つ以上の数値
            txtAz.Text = Format(Val(Vector(2)))
        Else
            txtAz.Text = ""
        End If

        ' Recomputes at once so C, its length and D reflect the pasted vector.
        Call VectorCalculator() 'ベクトル計算

    End Sub

    Private Sub cmdBPaste_Click(sender As System.Object, e As System.EventArgs) Handles cmdBPaste.Click

        Dim Vector() As String

        '文字列を","で区切る
        Vector = Split(Clipboard.GetText, ",")
        If IsArray(Vector) Then '配列に格納できた時
            txtBx.Text = Format(Val(Vector(0)))
        Else
            txtBx.Text = ""
        End If

        If UBound(Vector) > 0 Then '二つ以上の数値
            txtBy.Text = Format(Val(Vector(1)))
        Else
            txtBy.Text = ""
        End If

        If UBound(Vector) > 1 Then '三つ以上の数値
            txtBz.Text = Format(Val(Vector(2)))
        Else
            txtBz.Text = ""
        End If

        Call VectorCalculator() 'ベクトル計算

    End Sub

    Private Sub cmdACopy_Click(sender As System.Object, e As System.EventArgs) Handles cmdACopy.Click

        Dim strVal As String

        ' Val then Format normalises each box, so blank or non-numeric text is copied as 0. For
        ' example, x "1", y empty and z "2" gives "1,0,2", the same form the paste handlers split.
        strVal = Format(Val(txtAx.Text)) & "," & Format(Val(txtAy.Text)) & "," & Format(Val(txtAz.Text))
        Clipboard.SetText(strVal)

    End Sub

    Private Sub cmdBCopy_Click(sender As System.Object, e As System.EventArgs) Handles cmdBCopy.Click

        Dim strVal As String

        strVal = Format(Val(txtBx.Text)) & "," & Format(Val(txtBy.Text)) & "," & Format(Val(txtBz.Text))
        Clipboard.SetText(strVal)

    End Sub

    Private Sub cmdABExchange_Click(sender As System.Object, e As System.EventArgs) Handles cmdABExchange.Click

        Dim strCopyX, strCopyY, strCopyZ As String

        ' Swaps the raw text rather than parsed numbers, so a blank box stays blank and the
        ' all-blank check in VectorCalculator still sees it.
        strCopyX = txtAx.Text
        strCopyY = txtAy.Text
        strCopyZ = txtAz.Text

        txtAx.Text = txtBx.Text
        txtAy.Text = txtBy.Text
        txtAz.Text = txtBz.Text

        txtBx.Text = strCopyX
        txtBy.Text = strCopyY
        txtBz.Text = strCopyZ

        Call VectorCalculator() 'ベクトル計算

    End Sub

    Private Sub cmdCCopy_Click(sender As System.Object, e As System.EventArgs) Handles cmdCCopy.Click

        Dim strVal As String

        strVal = Format(Val(txtCx.Text)) & "," & Format(Val(txtCy.Text)) & "," & Format(Val(txtCz.Text))
        Clipboard.SetText(strVal)

    End Sub

    Private Sub cmdDCopy_Click(sender As System.Object, e As System.EventArgs) Handles cmdDCopy.Click

        Dim strVal As String

        ' When D was blanked for a zero-length C, this copies "0,0,0".
        strVal = Format(Val(txtDx.Text)) & "," & Format(Val(txtDy.Text)) & "," & Format(Val(txtDz.Text))
        Clipboard.SetText(strVal)

    End Sub

    Private Sub cmdEqual_Click(sender As System.Object, e As System.EventArgs) Handles cmdEqual.Click

        Call VectorCalculator() 'ベクトル計算

    End Sub

    ''' <summary>
    ''' Reads A and B, forms C as A plus or minus B according to optPlus, and writes C and its
    ''' Euclidean length Cl. It then writes D = C / Cl, the unit vector along C. Example: A =
    ''' (1,2,2), B = (0,0,0) and plus give C = (1,2,2), Cl = 3 and D of about (0.333, 0.667, 0.667).
    ''' </summary>
    Private Sub VectorCalculator()

        Dim Ax As Double
        Dim Ay As Double
        Dim Az As Double
        Dim Bx As Double
        Dim By As Double
        Dim Bz As Double
        Dim Cx As Double
        Dim Cy As Double
        Dim Cz As Double
        Dim Cl As Double

        'ゼロチェック
        If (txtAx.Text = "" And txtAy.Text = "" And txtAz.Text = "") Or
            (txtBx.Text = "" And txtBy.Text = "" And txtBz.Text = "") Then
            ' Outputs are cleared only when all three boxes of A, or all three of B, are empty. A
            ' vector with just some boxes blank is still computed, with those parts taken as 0.
            txtCx.Text = ""
            txtCy.Text = ""
            txtCz.Text = ""
            txtCl.Text = ""
            txtDx.Text = ""
            txtDy.Text = ""
            txtDz.Text = ""
            Exit Sub
        End If

        Ax = Val(txtAx.Text)
        Ay = Val(txtAy.Text)
        Az = Val(txtAz.Text)
        Bx = Val(txtBx.Text)
        By = Val(txtBy.Text)
        Bz = Val(txtBz.Text)

        ' Any state other than optPlus checked, including neither option checked, subtracts B from
        ' A.
        If optPlus.Checked = True Then
            Cx = Ax + Bx
            Cy = Ay + By
            Cz = Az + Bz
        Else
            Cx = Ax - Bx
            Cy = Ay - By
            Cz = Az - Bz
        End If

        Cl = Math.Sqrt((Cx ^ 2) + (Cy ^ 2) + (Cz ^ 2))

        txtCx.Text = Format(Cx)
        txtCy.Text = Format(Cy)
        txtCz.Text = Format(Cz)
        txtCl.Text = Format(Cl)

        ' A zero-length C has no direction, and dividing by Cl = 0 in Double arithmetic would give
        ' NaN, so D is left blank instead. This happens, for example, when A equals B and minus is
        ' selected.
        If Cl = 0 Then
            txtDx.Text = ""
            txtDy.Text = ""
            txtDz.Text = ""
            Exit Sub
        End If

        txtDx.Text = Format(Cx / Cl)
        txtDy.Text = Format(Cy / Cl)
        txtDz.Text = Format(Cz / Cl)

    End Sub

    Private Sub optPlus_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles optPlus.CheckedChanged

        ' CheckedChanged fires both when optPlus becomes checked and when it becomes unchecked, so
        ' a switch either way recomputes with the new operation.
        Call VectorCalculator() 'ベクトル計算

    End Sub


    ''' <summary>
    ''' Buttons 1 to 10 copy memory slots 1 to 10 to the clipboard. Buttons 11 to 20 store the
    ''' clipboard text in the same slots. A slot that stored an empty clipboard empties it again.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Clipboard.SetText throws on an empty string, so an empty slot clears the clipboard
        ' instead of setting it.
        If strVector(1) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(1))

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click

        If strVector(2) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(2))

    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If strVector(3) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(3))

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        If strVector(4) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(4))

    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        If strVector(5) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(5))

    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click

        If strVector(6) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(6))

    End Sub

    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        If strVector(7) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(7))

    End Sub

    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click

        If strVector(8) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(8))

    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        If strVector(9) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(9))

    End Sub

    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click

        If strVector(10) = "" Then Clipboard.Clear() Else Clipboard.SetText(strVector(10))

    End Sub

    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click

        ' Stores the clipboard text verbatim without parsing it; it is only parsed later, when
        ' pasted into A or B. GetText returns an empty string when the clipboard holds no text,
        ' which Button1 then turns back into a clear.
        strVector(1) = Clipboard.GetText()

    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click

        strVector(2) = Clipboard.GetText()

    End Sub

    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click

        strVector(3) = Clipboard.GetText()

    End Sub

    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click

        strVector(4) = Clipboard.GetText()

    End Sub

    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click

        strVector(5) = Clipboard.GetText()

    End Sub

    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click

        strVector(6) = Clipboard.GetText()

    End Sub

    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click

        strVector(7) = Clipboard.GetText()

    End Sub

    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click

        strVector(8) = Clipboard.GetText()

    End Sub

    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click

        strVector(9) = Clipboard.GetText()

    End Sub

    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click

        strVector(10) = Clipboard.GetText()

    End Sub

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Dim i As Long

        ' A single ToolTip instance supplies the hover hint for every control registered below.
        Dim tipToolTip As New ToolTip()

        ' Every slot starts as a zero vector, so copying a slot that was never stored puts "0,0,0"
        ' on the clipboard.
        For i = 0 To 10
            strVector(i) = "0,0,0"
        Next

        'ツールチップを登録する
        tipToolTip.SetToolTip(Me.optPlus, "ベクトル加算")
        tipToolTip.SetToolTip(Me.optMinus, "ベクトル減算")
        tipToolTip.SetToolTip(Me.cmdABExchange, "AとBの入れ換え")
        tipToolTip.SetToolTip(Me.cmdEqual, "ベクトル計算")
        tipToolTip.SetToolTip(Me.txtCl, "ベクトル長さ")
        tipToolTip.SetToolTip(Me.cmdACopy, "Aのコピー")
        tipToolTip.SetToolTip(Me.cmdBCopy, "Bのコピー")
        tipToolTip.SetToolTip(Me.cmdCCopy, "Cのコピー")
        tipToolTip.SetToolTip(Me.cmdDCopy, "Cの標準化のコピー")
        tipToolTip.SetToolTip(Me.cmdAPaste, "Aの貼り付け")
        tipToolTip.SetToolTip(Me.cmdBPaste, "Bの貼り付け")
        tipToolTip.SetToolTip(Me.Button1, "1のコピー")
        tipToolTip.SetToolTip(Me.Button2, "2のコピー")
        tipToolTip.SetToolTip(Me.Button3, "3のコピー")
        tipToolTip.SetToolTip(Me.Button4, "4のコピー")
        tipToolTip.SetToolTip(Me.Button5, "5のコピー")
        tipToolTip.SetToolTip(Me.Button6, "6のコピー")
        tipToolTip.SetToolTip(Me.Button7, "7のコピー")
        tipToolTip.SetToolTip(Me.Button8, "8のコピー")
        tipToolTip.SetToolTip(Me.Button9, "9のコピー")
        tipToolTip.SetToolTip(Me.Button10, "10のコピー")
        tipToolTip.SetToolTip(Me.Button11, "1の貼り付け")
        tipToolTip.SetToolTip(Me.Button12, "2の貼り付け")
        tipToolTip.SetToolTip(Me.Button13, "3の貼り付け")
        tipToolTip.SetToolTip(Me.Button14, "4の貼り付け")
        tipToolTip.SetToolTip(Me.Button15, "5の貼り付け")
        tipToolTip.SetToolTip(Me.Button16, "6の貼り付け")
        tipToolTip.SetToolTip(Me.Button17, "7の貼り付け")
        tipToolTip.SetToolTip(Me.Button18, "8の貼り付け")
        tipToolTip.SetToolTip(Me.Button19, "9の貼り付け")
        tipToolTip.SetToolTip(Me.Button20, "10の貼り付け")

    End Sub

End Class
End Namespace
