' One display and one clipboard: the test classes must not run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance of this class for each test and disposes it afterwards, so every
''' test starts from a fresh form with all memory slots at zero.
''' </summary>
Public Class frmMainTests
    Implements IDisposable

    Private ReadOnly frm As New frmMain()

    Public Sub New()
        ' PerformClick raises Click only on a button that can be selected, which needs the form
        ' shown.
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    Private Shared Sub Fill(x As TextBox, y As TextBox, z As TextBox, strX As String, strY As String, strZ As String)
        x.Text = strX
        y.Text = strY
        z.Text = strZ
    End Sub

    ''' <summary>
    ''' An empty box leaves nothing between the bars, so "1|x|" means the third box is empty.
    ''' </summary>
    Private Shared Function Read(x As TextBox, y As TextBox, z As TextBox) As String
        Return x.Text & "|" & y.Text & "|" & z.Text
    End Function

    Private Function MemoryCopyButtons() As Button()
        Return {frm.Button1, frm.Button2, frm.Button3, frm.Button4, frm.Button5,
                frm.Button6, frm.Button7, frm.Button8, frm.Button9, frm.Button10}
    End Function

    <Fact>
    Public Sub Start_OpensTheWindowWithEveryMemorySlotAtZero()
        Assert.Equal("ベクトル計算機", frm.Text)
        For Each cmd In MemoryCopyButtons()
            ' The clipboard is set to other text first, so the assertion proves the button wrote
            ' "0,0,0" itself.
            Clipboard.SetText("x")
            cmd.PerformClick()
            Assert.Equal("0,0,0", Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub Calculate_SubtractsByDefaultAndRecalculatesWhenTheSignChanges()
        Fill(frm.txtAx, frm.txtAy, frm.txtAz, "3", "4", "0")
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "1", "1", "1")
        frm.cmdEqual.PerformClick()
        ' The default is subtraction: 3-1, 4-1, 0-1 gives 2, 3, -1, and the length is the square
        ' root of 4+9+1, about 3.7417.
        Assert.Equal("2|3|-1", Read(frm.txtCx, frm.txtCy, frm.txtCz))
        Assert.Equal("3.74165738677394", frm.txtCl.Text)
        ' D is C divided by its length, for example 2 / 3.7417 ≈ 0.5345.
        Assert.Equal("0.534522483824849|0.801783725737273|-0.267261241912424", Read(frm.txtDx, frm.txtDy, frm.txtDz))

        ' Changing the sign recalculates with no extra click: 3+1, 4+1, 0+1.
        frm.optPlus.PerformClick()
        Assert.Equal("4|5|1", Read(frm.txtCx, frm.txtCy, frm.txtCz))
        frm.optMinus.PerformClick()
        Assert.Equal("2|3|-1", Read(frm.txtCx, frm.txtCy, frm.txtCz))
    End Sub

    <Fact>
    Public Sub Swap_ExchangesTheRawTextOfAAndBAndRecalculates()
        Fill(frm.txtAx, frm.txtAy, frm.txtAz, "1", "x", "")
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "4", "5", "6")
        ' The swap moves the raw text, "x" and "" included. C is then 4-1, 5-0, 6-0, with "x" and
        ' "" read as 0.
        frm.cmdABExchange.PerformClick()
        Assert.Equal("4|5|6", Read(frm.txtAx, frm.txtAy, frm.txtAz))
        Assert.Equal("1|x|", Read(frm.txtBx, frm.txtBy, frm.txtBz))
        Assert.Equal("3|5|6", Read(frm.txtCx, frm.txtCy, frm.txtCz))
    End Sub

    <Fact>
    Public Sub Copy_PutsEachVectorOnTheClipboardThroughVal()
        ' "4abc" is read as 4 and "" as 0, so the length is the square root of 9+16, which is 5.
        Fill(frm.txtAx, frm.txtAy, frm.txtAz, "3", "4abc", "")
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "0", "", "0")
        frm.cmdEqual.PerformClick()
        Assert.Equal("5", frm.txtCl.Text)

        Dim copies = {frm.cmdACopy, frm.cmdBCopy, frm.cmdCCopy, frm.cmdDCopy}
        ' A is copied as parsed numbers rather than raw text, and D is C/5.
        Dim expected = {"3,4,0", "0,0,0", "3,4,0", "0.6,0.8,0"}
        For i = 0 To 3
            copies(i).PerformClick()
            Assert.Equal(expected(i), Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub Paste_ReadsTheClipboardIntoAAndBAndRecalculates()
        ' The test expects " 2" to read as 2, "abc" as 0 and the fourth part to be ignored, so C
        ' is 1.5-1, 2-1, 0-1.
        Clipboard.SetText("1.5, 2,abc,9")
        frm.cmdAPaste.PerformClick()
        Clipboard.SetText("1,1,1")
        frm.cmdBPaste.PerformClick()
        Assert.Equal("1.5|2|0", Read(frm.txtAx, frm.txtAy, frm.txtAz))
        Assert.Equal("1|1|1", Read(frm.txtBx, frm.txtBy, frm.txtBz))
        Assert.Equal("0.5|1|-1", Read(frm.txtCx, frm.txtCy, frm.txtCz))
    End Sub

    <Fact>
    Public Sub Memory_StoresTheClipboardTextAsItIsAndGivesItBack()
        Clipboard.SetText("a, b")
        ' Button13 stores the clipboard text unchanged, which Button3 returns; Button4's slot is
        ' still zero.
        frm.Button13.PerformClick()
        Clipboard.SetText("other")
        frm.Button3.PerformClick()
        Assert.Equal("a, b", Clipboard.GetText())
        frm.Button4.PerformClick()
        Assert.Equal("0,0,0", Clipboard.GetText())
        Clipboard.Clear()
        ' With an empty clipboard, Button15 stores a slot that Button5 later leaves the clipboard
        ' without text for.
        frm.Button15.PerformClick()
        Clipboard.SetText("other")
        frm.Button5.PerformClick()
        Assert.False(Clipboard.ContainsText())
    End Sub

    <Fact>
    Public Sub Calculate_EmptyVectorClearsEveryOutput_ZeroCLeavesDBlank()
        Fill(frm.txtAx, frm.txtAy, frm.txtAz, "1", "2", "3")
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "0", "0", "1")
        ' This first calculation fills the outputs, so their clearing below can be seen.
        frm.cmdEqual.PerformClick()
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "", "", "")
        frm.cmdEqual.PerformClick()
        ' Three empty C boxes plus an empty length join to "|||".
        Assert.Equal("|||", Read(frm.txtCx, frm.txtCy, frm.txtCz) & "|" & frm.txtCl.Text)
        Assert.Equal("||", Read(frm.txtDx, frm.txtDy, frm.txtDz))

        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "0", "0", "1")
        frm.cmdEqual.PerformClick()
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "1", "2", "3")
        ' A minus an equal B is the zero vector, whose length is 0; D stays blank instead of
        ' dividing by zero.
        frm.cmdEqual.PerformClick()
        Assert.Equal("0|0|0", Read(frm.txtCx, frm.txtCy, frm.txtCz))
        Assert.Equal("0", frm.txtCl.Text)
        Assert.Equal("||", Read(frm.txtDx, frm.txtDy, frm.txtDz))
    End Sub

    <Fact>
    Public Sub Paste_FewerThanThreePartsBlankTheRest()
        ' B is preset to 7s so blanking by a short paste can be seen.
        Fill(frm.txtBx, frm.txtBy, frm.txtBz, "7", "7", "7")
        Clipboard.SetText("5,6")
        frm.cmdBPaste.PerformClick()
        Assert.Equal("5|6|", Read(frm.txtBx, frm.txtBy, frm.txtBz))
        Clipboard.SetText("5")
        frm.cmdBPaste.PerformClick()
        Assert.Equal("5||", Read(frm.txtBx, frm.txtBy, frm.txtBz))
    End Sub

End Class
