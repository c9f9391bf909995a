Imports System.Data.OleDb

Partial Public Class GuildMaker
    Inherits Form

#Region " Partes "
    ''' <summary>
    ''' Each emblem cell copies both the colour and the Tag of CurrentColor, so the cell carries the
    ''' same value as the chosen colour, not just its look.
    ''' </summary>
    Private Sub CL14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL14.Click
        ' BackColor and Tag are set independently and neither reads the other, so their order does
        ' not matter. Only both being set matters.
        Me.CL14.BackColor = Me.CurrentColor.BackColor
        ' Tag must be copied together with BackColor. If only one were set, the cell would show
        ' one colour while holding the value of another. The cell takes whatever CurrentColor.Tag
        ' holds, including Nothing.
        Me.CL14.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which control this runs for. Here that is
    ''' PaletteSlot15, and renaming the control means updating this clause.
    ''' </summary>
    Private Sub CL15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot15.Click
        Me.PaletteSlot15.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot15.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot17.Click
        Me.PaletteSlot17.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot17.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot18.Click
        Me.PaletteSlot18.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot18.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot19.Click
        Me.PaletteSlot19.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot19.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot20.Click
        Me.PaletteSlot20.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot20.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot21.Click
        Me.PaletteSlot21.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot21.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot22.Click
        Me.PaletteSlot22.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot22.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot23.Click
        Me.PaletteSlot23.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot23.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot25.Click
        Me.PaletteSlot25.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot25.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot26.Click
        Me.PaletteSlot26.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot26.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot27.Click
        Me.PaletteSlot27.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot27.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot28.Click
        Me.PaletteSlot28.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot28.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot29.Click
        Me.PaletteSlot29.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot29.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot30.Click
        Me.PaletteSlot30.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot30.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot31.Click
        Me.PaletteSlot31.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot31.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' Each of these handlers writes only to its own cell, so clicking one cell never changes
    ''' another. Clicking the same cell twice just writes the same values again.
    ''' </summary>
    Private Sub CL33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL33.Click
        Me.CL33.BackColor = Me.CurrentColor.BackColor
        Me.CL33.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL34.Click
        Me.CL34.BackColor = Me.CurrentColor.BackColor
        Me.CL34.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL35_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL35.Click
        Me.CL35.BackColor = Me.CurrentColor.BackColor
        Me.CL35.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL36_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL36.Click
        Me.CL36.BackColor = Me.CurrentColor.BackColor
        Me.CL36.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL37_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL37.Click
        Me.CL37.BackColor = Me.CurrentColor.BackColor
        Me.CL37.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL38_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL38.Click
        Me.CL38.BackColor = Me.CurrentColor.BackColor
        Me.CL38.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL39_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL39.Click
        Me.CL39.BackColor = Me.CurrentColor.BackColor
        Me.CL39.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL41_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL41.Click
        Me.CL41.BackColor = Me.CurrentColor.BackColor
        Me.CL41.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot42.Click
        Me.PaletteSlot42.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot42.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot43.Click
        Me.PaletteSlot43.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot43.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot44.Click
        Me.PaletteSlot44.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot44.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot45.Click
        Me.PaletteSlot45.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot45.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot46.Click
        Me.PaletteSlot46.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot46.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot49.Click
        Me.PaletteSlot49.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot49.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot50.Click
        Me.PaletteSlot50.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot50.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot51.Click
        Me.PaletteSlot51.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot51.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot52.Click
        Me.PaletteSlot52.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot52.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot47.Click
        Me.PaletteSlot47.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot47.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot53.Click
        Me.PaletteSlot53.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot53.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot54.Click
        Me.PaletteSlot54.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot54.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot55.Click
        Me.PaletteSlot55.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot55.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot57.Click
        Me.PaletteSlot57.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot57.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaletteSlot58.Click
        Me.PaletteSlot58.BackColor = Me.CurrentColor.BackColor
        Me.PaletteSlot58.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL59_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL59.Click
        Me.CL59.BackColor = Me.CurrentColor.BackColor
        Me.CL59.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL60_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL60.Click
        Me.CL60.BackColor = Me.CurrentColor.BackColor
        Me.CL60.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL61.Click
        Me.CL61.BackColor = Me.CurrentColor.BackColor
        Me.CL61.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL62.Click
        Me.CL62.BackColor = Me.CurrentColor.BackColor
        Me.CL62.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL63_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL63.Click
        Me.CL63.BackColor = Me.CurrentColor.BackColor
        Me.CL63.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL8.Click
        Me.CL8.BackColor = Me.CurrentColor.BackColor
        Me.CL8.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL16_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL16.Click
        Me.CL16.BackColor = Me.CurrentColor.BackColor
        Me.CL16.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL24.Click
        Me.CL24.BackColor = Me.CurrentColor.BackColor
        Me.CL24.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL32.Click
        Me.CL32.BackColor = Me.CurrentColor.BackColor
        Me.CL32.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL40_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL40.Click
        Me.CL40.BackColor = Me.CurrentColor.BackColor
        Me.CL40.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL48_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL48.Click
        Me.CL48.BackColor = Me.CurrentColor.BackColor
        Me.CL48.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL56.Click
        Me.CL56.BackColor = Me.CurrentColor.BackColor
        Me.CL56.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL64.Click
        Me.CL64.BackColor = Me.CurrentColor.BackColor
        Me.CL64.Tag = Me.CurrentColor.Tag
    End Sub

#End Region
#Region "Botones [Mouse]"
    ''' <summary>
    ''' The Handles clause binds this to MouseUp, not MouseEnter. The picture set here is the one
    ''' shown once the button is released, whatever the method name says.
    ''' </summary>
    Private Sub BuscarMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Buscar.MouseUp
        Me.Buscar.BackgroundImage = ButtonImages.Desabillitado06()
    End Sub
    ''' <summary>
    ''' This is bound to MouseDown, so this picture is the one shown while the button is held. Every
    ''' toolbar button has one MouseDown and one MouseUp handler, and dropping either one leaves the
    ''' button stuck on a single picture.
    ''' </summary>
    Private Sub BuscarMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Buscar.MouseDown
        Me.Buscar.BackgroundImage = ButtonImages.Buscar()
    End Sub
    ''' <summary>
    ''' This follows the same pairing as the search button: MouseUp sets the released picture, and
    ''' the MouseDown handler below sets the pressed one.
    ''' </summary>
    Private Sub ReloadMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Reload.MouseUp
        Me.Reload.BackgroundImage = ButtonImages.Reconectar()
    End Sub
    Private Sub ReloadMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Reload.MouseDown
        Me.Reload.BackgroundImage = ButtonImages.Reconectar_Hover()
    End Sub
    Private Sub BorrarDatosMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarDatos.MouseUp
        Me.BorrarDatos.BackgroundImage = ButtonImages.BorrarDesactivado()
    End Sub
    Private Sub BorrarDatosMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarDatos.MouseDown
        Me.BorrarDatos.BackgroundImage = ButtonImages.BorrarActivado()
    End Sub
    Private Sub CreateGuildMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreateGuild.MouseUp
        Me.CreateGuild.BackgroundImage = ButtonImages.CreateGuildOFF()
    End Sub
    Private Sub CreateGuildMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreateGuild.MouseDown
        Me.CreateGuild.BackgroundImage = ButtonImages.CreateGuildON()
    End Sub
    Private Sub AplicarMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Aplicar.MouseUp
        Me.Aplicar.BackgroundImage = ButtonImages.UpdateOFF()
    End Sub
    Private Sub AplicarMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Aplicar.MouseDown
        Me.Aplicar.BackgroundImage = ButtonImages.UpdateON()
    End Sub
    Private Sub BorrarGuildMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarGuild.MouseUp
        Me.BorrarGuild.BackgroundImage = ButtonImages.BorrarOFF()
    End Sub
    Private Sub BorrarGuildMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarGuild.MouseDown
        Me.BorrarGuild.BackgroundImage = ButtonImages.BorrarON()
    End Sub
    Private Sub MinimizarMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Minimizar.MouseUp
        Me.Minimizar.BackgroundImage = ButtonImages.Minimizar01H()
    End Sub
    Private Sub MinimizarMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Minimizar.MouseDown
        Me.Minimizar.BackgroundImage = ButtonImages.Minimizar01O()
    End Sub
    Private Sub CerrarMouseEnter(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Cerrar.MouseUp
        Me.Cerrar.BackgroundImage = ButtonImages.Desabillitado05()
    End Sub
    Private Sub CerrarMouseLeave(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Cerrar.MouseDown
        Me.Cerrar.BackgroundImage = ButtonImages.Desabilitado05_2()
    End Sub
#End Region
    ''' <summary>
    ''' Enter in the character box starts the search. Every other key falls through the Select Case
    ''' untouched and is typed as usual.
    ''' </summary>
    Private Sub PersonajeSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PersonajeSearch.KeyPress
        ' Asc of the carriage-return character is 13, which is the KeyChar that Enter produces.
        Select Case Asc(e.KeyChar)
            ' The key event's own sender and arguments are passed to the search, so sender is this
            ' text box and e is a KeyPressEventArgs, not a button click.
            Case 13 : SearchGuildByCharacter(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter here makes the same SearchGuildByCharacter call as the character box, so both boxes
    ''' lead into one search routine.
    ''' </summary>
    Private Sub GuildSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GuildSearch.KeyPress
        Select Case Asc(e.KeyChar)
            ' This uses the same test as the character box: 13 is Enter. e.Handled is left
            ' unchanged, so the text box still receives the key after the search runs.
            Case 13 : SearchGuildByCharacter(sender, e)
        End Select
    End Sub

End Class
