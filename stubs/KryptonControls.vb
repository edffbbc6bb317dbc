' Stand-in for Krypton Toolkit, which can't be had here: the forms, panels, buttons and labels
' that TorneTix's designers use, on the matching Windows Forms classes.
Imports System.ComponentModel
Imports System.Windows.Forms

Public Enum PaletteBackStyle
    PanelClient
    PanelStandalone
End Enum

Public Class KryptonForm
    Inherits Form

    Public Property WindowActive As Boolean
End Class

''' <summary>The content of a button or label: its Text is the control's own.</summary>
Public Class ControlValues
    Private ReadOnly owner As Control

    Friend Sub New(owner As Control)
        Me.owner = owner
    End Sub

    Public Property Text As String
        Get
            Return owner.Text
        End Get
        Set(value As String)
            owner.Text = value
        End Set
    End Property
End Class

Public Class KryptonPanel
    Inherits Panel
    Implements ISupportInitialize

    Public Property PanelBackStyle As PaletteBackStyle

    Public Sub New()
        KryptonManager.Join(Me)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonButton
    Inherits Button
    Implements ISupportInitialize

    Public ReadOnly Property Values As New ControlValues(Me)

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

''' <summary>A label that sizes itself to its text.</summary>
Public Class KryptonLabel
    Inherits Label
    Implements ISupportInitialize

    Public ReadOnly Property Values As New ControlValues(Me)

    Public Sub New()
        AutoSize = True
        KryptonManager.Join(Me)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class KryptonLinkLabel
    Inherits KryptonLabel

    Public Event LinkClicked As EventHandler

    Public Sub New()
        Cursor = Cursors.Hand
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        RaiseEvent LinkClicked(Me, e)
    End Sub
End Class
