' Stands in for the third-party glass-style button control Glass.GlassButton: a plain Button
' with the two colour properties the forms' designers set. It draws as a Button does.
Namespace Glass

    Public Class GlassButton
        Inherits System.Windows.Forms.Button

        Public Property GlowColor As System.Drawing.Color = System.Drawing.Color.White

        Public Property InnerBorderColor As System.Drawing.Color = System.Drawing.Color.Black

    End Class

End Namespace
