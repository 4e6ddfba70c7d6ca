Namespace Passwordstate

    Public Class RandomPassword

        ''' <summary>
        ''' Draws a random password of MinimumLength to MaximumLength characters from the character
        ''' sets that are switched on; UseLowerCaseSet puts LowerCaseSet in place of a-z, and
        ''' UseSpecialSet puts SpecialSet in place of the usual special characters.
        ''' </summary>
        Public Shared Function Generate(ByVal IncludeLowerCase As Boolean, ByVal IncludeUpperCase As Boolean, ByVal MinimumLength As Integer, ByVal MaximumLength As Integer, ByVal IncludeSpecial As Boolean, ByVal IncludeBrackets As Boolean, ByVal IncludeNumbers As Boolean, ByVal NoRepeating As Boolean, ByVal ExcludeSimilar As Boolean, ByVal UseLowerCaseSet As Boolean, ByVal LowerCaseSet As String, ByVal UseSpecialSet As Boolean, ByVal SpecialSet As String, ByVal MinimumWords As Integer, ByVal MaximumWords As Integer, ByVal PasswordType As String, ByVal PatternType As String, ByVal PatternLength As Integer, ByVal Pattern As String, ByVal UsePhonetic As Boolean, ByVal Exclusions As String) As String
            ' The pool joins the switched-on sets in this order, so a character that appears in
            ' two sets, or twice in a custom set, is drawn more often. With no set switched on the
            ' pool is empty, and the first Draw for a character throws DivideByZeroException.
            Dim pool As String = ""
            If IncludeLowerCase Then pool &= If(UseLowerCaseSet, LowerCaseSet, "abcdefghijklmnopqrstuvwxyz")
            If IncludeUpperCase Then pool &= "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
            If IncludeNumbers Then pool &= "0123456789"
            If IncludeSpecial Then pool &= If(UseSpecialSet, SpecialSet, "!@#$%^&*-_+=")
            If IncludeBrackets Then pool &= "()[]{}<>"

            Using rng As New RNGCryptoServiceProvider()
                ' Draw returns 0 to count - 1, so the length runs from MinimumLength to
                ' MaximumLength inclusive. Example: minimum 8 and maximum 12 give Draw(rng, 5) in
                ' 0 to 4, so the length is 8 to 12. A maximum below the minimum gives a count of
                ' zero or less, and Draw then throws.
                Dim length As Integer = MinimumLength + Draw(rng, MaximumLength - MinimumLength + 1)
                Dim password As New System.Text.StringBuilder
                For i As Integer = 1 To length
                    password.Append(pool(Draw(rng, pool.Length)))
                Next
                Return password.ToString()
            End Using
        End Function

        Private Shared Function Draw(ByVal rng As RNGCryptoServiceProvider, ByVal count As Integer) As Integer
            Dim bytes(3) As Byte
            rng.GetBytes(bytes)
            ' Four random bytes form an unsigned 32-bit value, which is reduced modulo count.
            ' Example: 1000 Mod 26 = 12, which picks "m" from the default a-z set. A count of zero
            ' throws DivideByZeroException, and a negative count makes CUInt throw
            ' OverflowException.
            Return CInt(BitConverter.ToUInt32(bytes, 0) Mod CUInt(count))
        End Function

    End Class

End Namespace
