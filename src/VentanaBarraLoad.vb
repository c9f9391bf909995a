''' <summary>
''' The small loading window that GuildMaker_Load shows while the lists are filled.
''' </summary>
Public Class VentanaBarraLoad
    Inherits System.Windows.Forms.Form

    Private Shared _defaultInstance As VentanaBarraLoad
    Friend WithEvents Carga As System.Windows.Forms.ProgressBar

    Public Shared Property DefInstance() As VentanaBarraLoad
        Get
            If _defaultInstance Is Nothing OrElse _defaultInstance.IsDisposed Then
                _defaultInstance = New VentanaBarraLoad()
            Else
                _defaultInstance.BringToFront()
            End If
            Return _defaultInstance
        End Get
        Set(ByVal value As VentanaBarraLoad)
            _defaultInstance = value
        End Set
    End Property

    Public Sub New()
        Me.Carga = New System.Windows.Forms.ProgressBar With {
            .Location = New System.Drawing.Point(10, 10),
            .Size = New System.Drawing.Size(260, 20)
        }
        Me.Controls.Add(Me.Carga)
        Me.ClientSize = New System.Drawing.Size(280, 40)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.Text = UiStrings.LoadText
    End Sub
End Class
