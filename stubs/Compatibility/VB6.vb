' Stand-in for Microsoft.VisualBasic.Compatibility (the VB6 compatibility library), which is
' not to be had here: only the members that zebra_net calls.
Namespace VB6

    ''' <summary>A string that always holds exactly the length it was made with.</summary>
    Public Class FixedLengthString
        Private ReadOnly length As Integer
        Private text As String

        Public Sub New(ByVal MaxChars As Integer)
            length = MaxChars
            text = New String(Chr(0), MaxChars)
        End Sub

        ''' <summary>A shorter value is padded with spaces, a longer one cut.</summary>
        Public Property Value() As String
            Get
                Return text
            End Get
            Set(ByVal NewValue As String)
                text = Left(NewValue & Space(length), length)
            End Set
        End Property
    End Class

    Public Module Support

        ''' <summary>
        ''' Formats a date with a VB6 pattern (y, m, d, h, s in any case); mm right after hh is
        ''' minutes, otherwise month. Hands the formatting itself on to .NET.
        ''' </summary>
        Public Function Format(ByVal Expression As Date, ByVal Style As String) As String
            Dim pattern As New System.Text.StringBuilder
            Dim afterHour As Boolean = False
            Dim i As Integer = 0
            Do While i < Style.Length
                Dim c As Char = Char.ToLowerInvariant(Style(i))
                Dim run As Integer = 1
                Do While i + run < Style.Length AndAlso Char.ToLowerInvariant(Style(i + run)) = c
                    run += 1
                Loop
                Select Case c
                    Case "y"c, "d"c, "s"c
                        pattern.Append(c, run)
                    Case "h"c
                        pattern.Append("H"c, run)
                    Case "m"c
                        pattern.Append(If(afterHour, "m"c, "M"c), run)
                    Case Else
                        pattern.Append("'"c).Append(Style, i, run).Append("'"c)
                End Select
                If Char.IsLetter(c) Then afterHour = (c = "h"c)
                i += run
            Loop
            Return Expression.ToString(pattern.ToString(), System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module
End Namespace
