Imports System.Drawing
Imports MuMaker

''' <summary>
''' The window's own rules that need no database: score and notice (job 11) and emblem painting
''' (job 5).
''' </summary>
Public Class WindowTests
    Implements IDisposable

    ''' <summary>
    ''' The window is never shown; each test gets its own, disposed afterwards.
    ''' </summary>
    Private ReadOnly Window As GuildMaker = OpenWindow(Show:=False)

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
    End Sub

    <Fact>
    Public Sub PuntosTakesDigitsOnlyAndEmptyFieldsGetDefaults()
        ' Digits and backspace (character 8) pass through. A letter, space, minus and Enter (13)
        ' are each marked handled, so they never reach the box.
        For Each Key As Char In "07" & ChrW(8)
            Dim Typed As New KeyPressEventArgs(Key)
            Raise(Window.Puntos, "OnKeyPress", Typed)
            Assert.False(Typed.Handled)
        Next
        For Each Key As Char In "a -" & ChrW(13)
            Dim Typed As New KeyPressEventArgs(Key)
            Raise(Window.Puntos, "OnKeyPress", Typed)
            Assert.True(Typed.Handled)
        Next

        ' On losing focus an empty score becomes "0" and an empty notice one space. A score of 15
        ' and a notice of two spaces are kept as they are.
        Window.Puntos.Text = ""
        Window.Noticia.Text = ""
        Raise(Window.Puntos, "OnLostFocus", EventArgs.Empty)
        Raise(Window.Noticia, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("0", Window.Puntos.Text)
        Assert.Equal(" ", Window.Noticia.Text)

        Window.Puntos.Text = "15"
        Window.Noticia.Text = "  "
        Raise(Window.Puntos, "OnLostFocus", EventArgs.Empty)
        Raise(Window.Noticia, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("15", Window.Puntos.Text)
        Assert.Equal("  ", Window.Noticia.Text)
    End Sub

    ''' <summary>
    ''' A palette click chooses the colour, then each cell click paints it: slot 5 writes digit 4
    ''' and slot 16 digit F. MARCK(0) reads the MK grid, so cells 1 and 63 give 4, 61 zeros, 4, 0.
    ''' MARCK(1) reads the CL grid, with F at cells 1 and 58.
    ''' </summary>
    <Fact>
    Public Sub PaletteThenCellPaintsTheCellAndMarksRoundTrip()
        Raise(Window.ColorSlot5, "OnClick", EventArgs.Empty)
        Raise(Window.MK1, "OnClick", EventArgs.Empty)
        Raise(Window.MK63, "OnClick", EventArgs.Empty)
        Raise(Window.ColorSlot16, "OnClick", EventArgs.Empty)
        Raise(Window.CL1, "OnClick", EventArgs.Empty)
        Raise(Window.CL58, "OnClick", EventArgs.Empty)

        Assert.Equal(Window.ColorSlot5.BackColor, Window.MK1.BackColor)
        Assert.Equal("0x4" & New String("0"c, 61) & "40", Window.MARCK(0))
        Assert.Equal(Color.DeepPink, Window.CL1.BackColor)
        Assert.Equal("0xF" & New String("0"c, 56) & "F000000", Window.MARCK(1))

        ' MARCKA sets one cell per character: 1 paints MK2 black, a paints MK11 aqua, f paints
        ' MK16 deep pink and the last 5 paints MK64 dark orange. MARCK reads the codes back in
        ' uppercase, and MARCK(2) stays all zeros.
        Dim Codes As String = "0123456789abcdef" & "FEDCBA9876543210" & New String("c"c, 16) & New String("5"c, 16)
        Window.MARCKA(Codes)
        Assert.Equal(Color.Black, Window.MK2.BackColor)
        Assert.Equal(Color.Aqua, Window.MK11.BackColor)
        Assert.Equal(Color.DeepPink, Window.MK16.BackColor)
        Assert.Equal(Color.DarkOrange, Window.MK64.BackColor)
        Assert.Equal("0x" & Codes.ToUpper(), Window.MARCK(0))
        Assert.Equal("0x" & New String("0"c, 64), Window.MARCK(2))
    End Sub
End Class
