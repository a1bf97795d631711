Imports System.ComponentModel

Namespace Global.MilaRel.custctrl
    ''' <summary>
    ''' A TextBox for numbers: typed characters other than digits and control keys are refused, a
    ''' decimal point only passes with EnableDecimals and a minus sign only with EnableNegative.
    ''' </summary>
    Public Class NumBox
        Inherits TextBox

        Public Property EnableDecimals As Boolean
        Public Property EnableNegative As Boolean

        ''' <summary>
        ''' These TextBox members have no meaning for a one-line number box, so they are hidden;
        ''' the designers set them to Nothing.
        ''' </summary>
        Public Shadows Property AcceptsReturn As Object
        Public Shadows Property AcceptsTab As Object
        Public Shadows Property AutoCompleteCustomSource As Object
        Public Shadows Property AutoCompleteMode As Object
        Public Shadows Property AutoCompleteSource As Object
        Public Shadows Property CharacterCasing As Object
        Public Shadows Property Lines As Object
        Public Shadows Property Multiline As Object
        Public Shadows Property ScrollBars As Object
        Public Shadows Property TabStop As Object
        Public Shadows Property UseSystemPasswordChar As Object
        Public Shadows Property WordWrap As Object

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not (Char.IsDigit(e.KeyChar) OrElse Char.IsControl(e.KeyChar) OrElse _
                    (EnableDecimals AndAlso e.KeyChar = "."c) OrElse (EnableNegative AndAlso e.KeyChar = "-"c)) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class
End Namespace
