' Stand-in for a rule of the .NET Framework's Windows Forms data binding that Mono's lacks: on .NET,
' BindingSource.EndEdit (CurrencyManager.EndCurrentEdit), as 登録 calls it, and a move to another record
' first take into the current row every bound value that changed since its binding last set it,
' whether the user typed it or the program wrote it (the converted addresses, the grade, the
' calendar's period). Mono's EndCurrentEdit takes nothing from the controls: a value reaches the row
' only when its box is validated on being left. So each Text binding of 登録 notes when it sets its
' box itself (Format, then BindingComplete, which Mono raises only with FormattingEnabled: its Binding
' constructor drops the designer's True, so it is set again here), and a change from anywhere else,
' in a box that has no focus, is written into the current row at once; a focused box is taken when
' it is validated, as before. Compiled into the program off Windows only.
Partial Public Class 登録

    Protected Overrides Sub OnCreateControl()
        TakeEditedTexts(Me)
        MyBase.OnCreateControl()
    End Sub

    Private Shared Sub TakeEditedTexts(ByVal parent As Control)
        For Each control As Control In parent.Controls
            Dim binding As Binding = control.DataBindings("Text")
            If binding IsNot Nothing Then TakeEditedText(binding)
            TakeEditedTexts(control)
        Next
    End Sub

    Private Shared Sub TakeEditedText(ByVal binding As Binding)
        Dim control As Control = binding.Control
        Dim settingItself As Boolean = False
        binding.FormattingEnabled = True
        AddHandler binding.Format, Sub() settingItself = True
        AddHandler binding.BindingComplete,
            Sub(sender As Object, e As BindingCompleteEventArgs)
                If e.BindingCompleteContext = BindingCompleteContext.ControlUpdate Then settingItself = False
            End Sub
        AddHandler control.TextChanged,
            Sub()
                If settingItself OrElse control.ContainsFocus Then Return
                If binding.BindingManagerBase Is Nothing OrElse binding.BindingManagerBase.Position < 0 Then Return
                binding.WriteValue()
            End Sub
    End Sub

End Class
