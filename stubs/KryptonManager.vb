' Stand-in for Krypton Toolkit, which can't be had here: the manager whose global palette
' colours every Krypton panel and label of the application.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Enum PaletteModeManager
    Office2007Blue
    Office2007Silver
    Office2007Black
End Enum

Public Class KryptonManager
    Inherits Component

    Private Shared mode As PaletteModeManager = PaletteModeManager.Office2007Blue
    Private Shared ReadOnly styled As New List(Of WeakReference(Of Control))

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    ''' <summary>Restyles every Krypton panel and label made so far; those made later take it too.</summary>
    Public Property GlobalPaletteMode As PaletteModeManager
        Get
            Return mode
        End Get
        Set(value As PaletteModeManager)
            mode = value
            For Each reference In styled
                Dim control As Control = Nothing
                If reference.TryGetTarget(control) Then Restyle(control)
            Next
        End Set
    End Property

    Friend Shared Sub Join(control As Control)
        styled.Add(New WeakReference(Of Control)(control))
        Restyle(control)
    End Sub

    Private Shared Sub Restyle(control As Control)
        If TypeOf control Is Panel Then
            control.BackColor = {Color.FromArgb(191, 219, 255), Color.FromArgb(221, 224, 230), Color.FromArgb(60, 60, 60)}(mode)
        Else
            control.ForeColor = If(mode = PaletteModeManager.Office2007Black, Color.White, Color.FromArgb(21, 66, 139))
        End If
    End Sub
End Class
