' Stand-in: o6 hides a colour of the code's own, which this project does not decode. It returns
' Color.Empty, so the control it is given to keeps its default colour.
Namespace d4

    Friend NotInheritable Class StringFactory

        Friend Shared Function o6(key As Char, check As Char) As System.Drawing.Color
            Return System.Drawing.Color.Empty
        End Function
    End Class
End Namespace
