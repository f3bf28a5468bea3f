' Stand-in for the members of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6)
' that the program calls, since that library is not on this machine. Format handles the VB6 date
' styles that the program passes.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Module Support
        Private Const TwipsPerPixel As Double = 15

        ' Formats a Date, or a text that reads as one, with VB6 date letters: YYYY, YY, MMM, MM, DD,
        ' HH, and MM right after HH meaning minutes.
        Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
            Dim value As Date = CDate(Expression)
            Dim pattern As New System.Text.StringBuilder()
            Dim afterHour As Boolean = False
            Dim i As Integer = 0
            Do While i < Style.Length
                Dim run As Integer = 1
                Dim letter As Char = Char.ToUpperInvariant(Style(i))
                Do While i + run < Style.Length AndAlso Char.ToUpperInvariant(Style(i + run)) = letter
                    run += 1
                Loop
                Select Case letter
                    Case "Y"c
                        pattern.Append(New String("y"c, run))
                    Case "D"c
                        pattern.Append(New String("d"c, run))
                    Case "H"c
                        pattern.Append(New String("H"c, run))
                    Case "M"c
                        pattern.Append(New String(If(afterHour AndAlso run <= 2, "m"c, "M"c), run))
                    Case Else
                        pattern.Append("'"c).Append(Style, i, run).Append("'"c)
                End Select
                If Char.IsLetter(letter) Then afterHour = (letter = "H"c)
                i += run
            Loop
            Return value.ToString(pattern.ToString())
        End Function

        Public Function TwipsToPixelsX(ByVal X As Double) As Double
            Return X / TwipsPerPixel
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Return Y / TwipsPerPixel
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Return X * TwipsPerPixel
        End Function

        Public Function GetItemString(ByVal LB As System.Windows.Forms.ComboBox, ByVal Index As Integer) As String
            Return LB.GetItemText(LB.Items(Index))
        End Function
    End Module
End Namespace
