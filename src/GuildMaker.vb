' Keeps one shared default form, recreating it when it is absent or disposed, and releases the
' designer's components container when the form is disposed.
Imports System.Data.OleDb
Imports System.Random
Imports System.Math
Imports System.IO.File
Imports System.Drawing.Drawing2D

Partial Public Class GuildMaker
    Inherits System.Windows.Forms.Form

    Public Shared Property DefInstance() As GuildMaker
        Get
            If _defaultInstance Is Nothing OrElse _defaultInstance.IsDisposed Then
                _defaultInstance = New GuildMaker()
            Else
                ' Any read of the property brings a live form to the front, so even a plain lookup
                ' changes which window is on top.
                _defaultInstance.BringToFront()
            End If
            Return _defaultInstance
        End Get
        Set(ByVal value As GuildMaker)
            _defaultInstance = value
        End Set
    End Property

    <DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
