Imports System.Drawing
Imports System.Windows.Forms

Namespace View.WinForms

    ''' <summary>
    ''' The tax-form look: white paper with the IRS red for captions, white entry boxes with black
    ''' text.
    ''' </summary>
    Public Module Style

        Private ReadOnly IrsRed As Color = Color.FromArgb(192, 0, 0)

        Public Sub ChangeFormColors(form As Control)
            form.BackColor = Color.White
            form.ForeColor = IrsRed
        End Sub

        Public Sub ChangeControlColors(parent As Control)
            For Each child As Control In parent.Controls
                If TypeOf child Is TextBoxBase OrElse TypeOf child Is ComboBox Then
                    child.BackColor = Color.White
                    child.ForeColor = SystemColors.WindowText
                ElseIf TypeOf child Is Label OrElse TypeOf child Is CheckBox OrElse TypeOf child Is GroupBox Then
                    child.ForeColor = IrsRed
                End If
                ChangeControlColors(child)
            Next
        End Sub

    End Module

End Namespace
