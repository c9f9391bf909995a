' Handles clicks and key presses for a grid of color cells and a set of image buttons on the form.
' Clicking a cell copies both the BackColor and the Tag of the CurrentColor control into that
' cell, so whatever was loaded into CurrentColor beforehand decides what each click writes. The
' image buttons swap their BackgroundImage on MouseDown and swap it again on MouseUp, which gives
' a pressed look only while the mouse button is held; these handlers change the picture alone, not
' what the button does. Pressing Enter in either search box calls the same SearchGuild routine.
Imports System.Data.OleDb

Partial Public Class GuildMaker
    Inherits Form

#Region " Partes "
    ''' <summary>
    ''' The cell reads CurrentColor at the moment of the click and keeps no link to it afterwards,
    ''' so changing CurrentColor's BackColor or Tag later leaves cells that were already clicked as
    ''' they were.
    ''' </summary>
    Private Sub CL14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL14.Click
        Me.CL14.BackColor = Me.CurrentColor.BackColor
        ' Tag is written together with BackColor so the cell's Tag matches the color it shows;
        ' setting only BackColor would leave the Tag from an earlier click or from the designer.
        ' If CurrentColor.Tag is Nothing, the cell's Tag becomes Nothing as well.
        Me.CL14.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' Each cell handler is bound to exactly one control through its Handles clause, so adding a
    ''' cell to the grid means adding another handler of this same two-line shape.
    ''' </summary>
    Private Sub CL15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL15.Click
        Me.CL15.BackColor = Me.CurrentColor.BackColor
        Me.CL15.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' Clicking a cell again with the same CurrentColor rewrites the same values and changes
    ''' nothing; clicking it after another color was selected overwrites both values, so the last
    ''' click wins.
    ''' </summary>
    Private Sub CL17_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL17.Click
        Me.CL17.BackColor = Me.CurrentColor.BackColor
        Me.CL17.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL18_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL18.Click
        Me.CL18.BackColor = Me.CurrentColor.BackColor
        Me.CL18.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL19.Click
        Me.CL19.BackColor = Me.CurrentColor.BackColor
        Me.CL19.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL20.Click
        Me.CL20.BackColor = Me.CurrentColor.BackColor
        Me.CL20.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL21.Click
        Me.CL21.BackColor = Me.CurrentColor.BackColor
        Me.CL21.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL22.Click
        Me.CL22.BackColor = Me.CurrentColor.BackColor
        Me.CL22.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL23.Click
        Me.CL23.BackColor = Me.CurrentColor.BackColor
        Me.CL23.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' Like every handler in this region, this one neither checks sender nor which mouse button was
    ''' pressed, since the Click event is the trigger and the cell is named directly.
    ''' </summary>
    Private Sub CL25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL25.Click
        Me.CL25.BackColor = Me.CurrentColor.BackColor
        Me.CL25.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL26.Click
        Me.CL26.BackColor = Me.CurrentColor.BackColor
        Me.CL26.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL27.Click
        Me.CL27.BackColor = Me.CurrentColor.BackColor
        Me.CL27.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL28.Click
        Me.CL28.BackColor = Me.CurrentColor.BackColor
        Me.CL28.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL29.Click
        Me.CL29.BackColor = Me.CurrentColor.BackColor
        Me.CL29.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL30.Click
        Me.CL30.BackColor = Me.CurrentColor.BackColor
        Me.CL30.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL31.Click
        Me.CL31.BackColor = Me.CurrentColor.BackColor
        Me.CL31.Tag = Me.CurrentColor.Tag
    End Sub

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

    Private Sub CL42_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL42.Click
        Me.CL42.BackColor = Me.CurrentColor.BackColor
        Me.CL42.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL43_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL43.Click
        Me.CL43.BackColor = Me.CurrentColor.BackColor
        Me.CL43.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL44_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL44.Click
        Me.CL44.BackColor = Me.CurrentColor.BackColor
        Me.CL44.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL45_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL45.Click
        Me.CL45.BackColor = Me.CurrentColor.BackColor
        Me.CL45.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL46_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL46.Click
        Me.CL46.BackColor = Me.CurrentColor.BackColor
        Me.CL46.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL49_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL49.Click
        Me.CL49.BackColor = Me.CurrentColor.BackColor
        Me.CL49.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL50_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL50.Click
        Me.CL50.BackColor = Me.CurrentColor.BackColor
        Me.CL50.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL51_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL51.Click
        Me.CL51.BackColor = Me.CurrentColor.BackColor
        Me.CL51.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL52_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL52.Click
        Me.CL52.BackColor = Me.CurrentColor.BackColor
        Me.CL52.Tag = Me.CurrentColor.Tag
    End Sub

    ''' <summary>
    ''' Placed out of numeric order; the Handles clause, not the position in the file, decides which
    ''' control runs this handler, so the order here has no effect.
    ''' </summary>
    Private Sub CL47_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL47.Click
        Me.CL47.BackColor = Me.CurrentColor.BackColor
        Me.CL47.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL53_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL53.Click
        Me.CL53.BackColor = Me.CurrentColor.BackColor
        Me.CL53.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL54_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL54.Click
        Me.CL54.BackColor = Me.CurrentColor.BackColor
        Me.CL54.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL55.Click
        Me.CL55.BackColor = Me.CurrentColor.BackColor
        Me.CL55.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL57_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL57.Click
        Me.CL57.BackColor = Me.CurrentColor.BackColor
        Me.CL57.Tag = Me.CurrentColor.Tag
    End Sub

    Private Sub CL58_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL58.Click
        Me.CL58.BackColor = Me.CurrentColor.BackColor
        Me.CL58.Tag = Me.CurrentColor.Tag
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

    ''' <summary>
    ''' Listed after CL63 yet bound the same way as the others; this handler and the ones below it
    ''' for CL16 through CL64 behave exactly like the handlers above.
    ''' </summary>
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

    ''' <summary>
    ''' Last cell handler; both assignments follow the same BackColor-then-Tag order as the rest,
    ''' and neither value depends on the other, so swapping the two lines would not change the
    ''' result.
    ''' </summary>
    Private Sub CL64_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CL64.Click
        Me.CL64.BackColor = Me.CurrentColor.BackColor
        Me.CL64.Tag = Me.CurrentColor.Tag
    End Sub

#End Region
#Region "Botones [Mouse]"
    ''' <summary>
    ''' The picture set on MouseUp is the one shown once the button is released.
    ''' </summary>
    Private Sub BuscarMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Buscar.MouseUp
        Me.Buscar.BackgroundImage = ButtonImages.Desabillitado06()
    End Sub
    ''' <summary>
    ''' MouseDown comes before MouseUp, so this picture stays only while the button is held down.
    ''' WinForms captures the mouse on MouseDown, so releasing outside the control still raises
    ''' MouseUp here and the released picture comes back.
    ''' </summary>
    Private Sub BuscarMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Buscar.MouseDown
        Me.Buscar.BackgroundImage = ButtonImages.Buscar()
    End Sub
    ''' <summary>
    ''' These pairs react to any mouse button, left, right or middle, because e.Button is never
    ''' checked; a right press also shows the pressed picture.
    ''' </summary>
    Private Sub ReloadMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Reload.MouseUp
        Me.Reload.BackgroundImage = ButtonImages.Reconectar()
    End Sub
    ''' <summary>
    ''' The image set on MouseDown is the pressed look for Reload, and ReloadMouseUp restores the
    ''' other one; if either method is changed, the other should be changed with it, or the button
    ''' is left showing the wrong picture.
    ''' </summary>
    Private Sub ReloadMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Reload.MouseDown
        Me.Reload.BackgroundImage = ButtonImages.Reconectar_Hover()
    End Sub
    ''' <summary>
    ''' A new ButtonImages call runs on every press and every release, so each event assigns a
    ''' picture freshly fetched from that class.
    ''' </summary>
    Private Sub BorrarDatosMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarDatos.MouseUp
        Me.BorrarDatos.BackgroundImage = ButtonImages.BorrarDesactivado()
    End Sub
    Private Sub BorrarDatosMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarDatos.MouseDown
        Me.BorrarDatos.BackgroundImage = ButtonImages.BorrarActivado()
    End Sub
    ''' <summary>
    ''' Same down-and-up swap as the other buttons; the pair only sets a picture and does not start
    ''' creating anything, so a press without a click still shows both pictures in turn.
    ''' </summary>
    Private Sub CreateGuildMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreateGuild.MouseUp
        Me.CreateGuild.BackgroundImage = ButtonImages.CreateGuildOFF()
    End Sub
    Private Sub CreateGuildMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreateGuild.MouseDown
        Me.CreateGuild.BackgroundImage = ButtonImages.CreateGuildON()
    End Sub
    ''' <summary>
    ''' The Aplicar button alternates between UpdateON while pressed and UpdateOFF once released,
    ''' following the same rule as every other pair in this region.
    ''' </summary>
    Private Sub AplicarMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Aplicar.MouseUp
        Me.Aplicar.BackgroundImage = ButtonImages.UpdateOFF()
    End Sub
    Private Sub AplicarMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Aplicar.MouseDown
        Me.Aplicar.BackgroundImage = ButtonImages.UpdateON()
    End Sub
    ''' <summary>
    ''' BorrarGuild uses its own pair of images, separate from the pair used by BorrarDatos above,
    ''' so the two delete buttons can look different.
    ''' </summary>
    Private Sub BorrarGuildMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarGuild.MouseUp
        Me.BorrarGuild.BackgroundImage = ButtonImages.BorrarOFF()
    End Sub
    Private Sub BorrarGuildMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles BorrarGuild.MouseDown
        Me.BorrarGuild.BackgroundImage = ButtonImages.BorrarON()
    End Sub
    ''' <summary>
    ''' Minimizar swaps between its two pictures on release and press; these handlers do not
    ''' minimize the window themselves.
    ''' </summary>
    Private Sub MinimizarMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Minimizar.MouseUp
        Me.Minimizar.BackgroundImage = ButtonImages.Minimizar01H()
    End Sub
    Private Sub MinimizarMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Minimizar.MouseDown
        Me.Minimizar.BackgroundImage = ButtonImages.Minimizar01O()
    End Sub
    ''' <summary>
    ''' Cerrar likewise only changes its picture here; closing the form is not triggered by either
    ''' of these two handlers.
    ''' </summary>
    Private Sub CerrarMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Cerrar.MouseUp
        Me.Cerrar.BackgroundImage = ButtonImages.Desabillitado05()
    End Sub
    Private Sub CerrarMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Cerrar.MouseDown
        Me.Cerrar.BackgroundImage = ButtonImages.Desabilitado05_2()
    End Sub
#End Region
    ''' <summary>
    ''' Asc(e.KeyChar) is 13 for Enter (carriage return). Every other key matches no case, and
    ''' because e.Handled stays False the text box goes on to process the character, so typing works
    ''' as usual.
    ''' </summary>
    Private Sub PersonajeSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PersonajeSearch.KeyPress
        Select Case Asc(e.KeyChar)
            ' The text box that raised the event and its KeyPressEventArgs are handed straight to
            ' SearchGuild as sender and e.
            Case 13 : SearchGuild(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter here makes the same SearchGuild call as the character box, so both boxes lead into one
    ''' search routine.
    ''' </summary>
    Private Sub GuildSearch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles GuildSearch.KeyPress
        ' Same Enter test as in PersonajeSearch_KeyPress; since e.Handled is never set, the Enter
        ' character still reaches the text box after SearchGuild returns.
        Select Case Asc(e.KeyChar)
            Case 13 : SearchGuild(sender, e)
        End Select
    End Sub

End Class
