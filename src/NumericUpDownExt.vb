''' <summary>
''' Replaces the base wheel handling: each scroll up or down moves Value by one Increment, but only
''' while the result stays within Minimum and Maximum.
''' </summary>
Public Class NumericUpDownExt
    Inherits NumericUpDown

    Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
        If e.Delta > 0 Then ' Scroll called up
            If Value <= Maximum - Increment Then Value += Increment
        ElseIf e.Delta < 0 Then ' Scroll called down 
            If Value >= Minimum + Increment Then Value -= Increment
        End If
    End Sub
End Class
