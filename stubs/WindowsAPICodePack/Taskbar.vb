' Stand-in for the Windows taskbar part of Microsoft.WindowsAPICodePack (not served by the package
' registries here). The Windows taskbar is a host program: this stand-in says it is supported, keeps
' the thumbnail buttons a window gives it, and raises a button's Click when the taskbar would (Cliquer).
Imports System.Collections.Generic

Namespace Microsoft.WindowsAPICodePack.Taskbar

    Public Class TaskbarManager
        Private Shared ReadOnly _instance As New TaskbarManager()
        Private ReadOnly _barres As New ThumbnailToolBarManager()

        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                Return True
            End Get
        End Property

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _instance
            End Get
        End Property

        Public ReadOnly Property ThumbnailToolBars As ThumbnailToolBarManager
            Get
                Return _barres
            End Get
        End Property
    End Class

    Public Class ThumbnailToolBarManager
        Private ReadOnly _boutons As New Dictionary(Of IntPtr, List(Of ThumbnailToolBarButton))

        Public Sub AddButtons(ByVal windowHandle As IntPtr, ByVal ParamArray buttons As ThumbnailToolBarButton())
            _boutons(windowHandle) = New List(Of ThumbnailToolBarButton)(buttons)
        End Sub

        ''' <summary>The buttons the taskbar shows for this window, in their order.</summary>
        Public Function Boutons(ByVal windowHandle As IntPtr) As IList(Of ThumbnailToolBarButton)
            Dim liste As List(Of ThumbnailToolBarButton) = Nothing
            If _boutons.TryGetValue(windowHandle, liste) Then Return liste.AsReadOnly()
            Return New List(Of ThumbnailToolBarButton)().AsReadOnly()
        End Function
    End Class

    Public Class ThumbnailToolBarButton
        Public Event Click As EventHandler(Of ThumbnailButtonClickedEventArgs)

        Public Sub New(ByVal icon As System.Drawing.Icon, ByVal tooltip As String)
            Me.Icon = icon
            Me.Tooltip = tooltip
        End Sub

        Public Property Icon As System.Drawing.Icon
        Public Property Tooltip As String

        ''' <summary>What the taskbar does when the user clicks this button.</summary>
        Public Sub Cliquer()
            RaiseEvent Click(Me, New ThumbnailButtonClickedEventArgs(Me))
        End Sub
    End Class

    Public Class ThumbnailButtonClickedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal bouton As ThumbnailToolBarButton)
            ThumbnailButton = bouton
        End Sub

        Public ReadOnly Property ThumbnailButton As ThumbnailToolBarButton
    End Class

End Namespace
