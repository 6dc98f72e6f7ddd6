' Stand-in for the VB6 compatibility library's FixedLengthString: a string that always
' holds exactly the number of characters it was made with, cut or padded with spaces.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal MaxChars As Integer)
            Length = MaxChars
            Value = ""
        End Sub

        Public Property Value() As String
            Get
                Return Text
            End Get
            Set(ByVal NewValue As String)
                Text = (NewValue & Space(Length)).Substring(0, Length)
            End Set
        End Property
    End Class

End Namespace
