' Stand-in for GrapeCity InputMan GcShortcut: a component that gives a control shortcut keys,
' each running an action on a target control. The only action the designers name,
' "ShortcutClear", empties the target's text.

Imports System.ComponentModel

Namespace GrapeCity.Win.Editors

    Public Class GcShortcut
        Inherits Component

        Private ReadOnly mShortcuts As New Dictionary(Of Control, ShortcutCollection)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetShortcuts(ByVal control As Control, ByVal shortcuts As ShortcutCollection)
            If Not mShortcuts.ContainsKey(control) Then AddHandler control.KeyDown, AddressOf Control_KeyDown
            mShortcuts(control) = shortcuts
        End Sub

        Private Sub Control_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            With mShortcuts(DirectCast(sender, Control))
                Dim i As Integer = Array.IndexOf(.Keys, e.KeyData)
                If i < 0 Then Return
                If .Actions(i) = "ShortcutClear" Then DirectCast(.Targets(i), Control).Text = String.Empty
                e.Handled = True
            End With
        End Sub

    End Class

    Public Class ShortcutCollection
        Friend ReadOnly Keys As Keys()
        Friend ReadOnly Targets As Object()
        Friend ReadOnly Actions As String()

        Public Sub New(ByVal keys As Keys(), ByVal targets As Object(), ByVal actions As String())
            Me.Keys = keys
            Me.Targets = targets
            Me.Actions = actions
        End Sub
    End Class

End Namespace
