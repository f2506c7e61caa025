' Provides string helpers that format tax IDs, SSNs, phone numbers, ZIP codes, dates and product
' keys, and that strip fixed sets of punctuation. Most functions stand alone and build a new
' string from their argument. Only GetFormattedTaxId calls GetLeft, which normalises its input and
' then delegates to GetLeft2. IncString drives the private IncChr one character at a time, passing
' a carry flag between calls. RetVar is the only mutable module-wide state, and Option Explicit
' requires every local to be declared.
Option Explicit On

Public Module StringUtil

    Public RetVar As MsgBoxResult
    ''' <summary>
    ''' Holds the single character " because VB doubles a quote inside a literal; DoubleQuote and
    ''' SingleQuote swap it with the apostrophe in SingleQuotes.
    ''' </summary>
    Public Const DoubleQuotes As String = """"
    Public Const SingleQuotes As String = "'"
    Public Const SingleQuoteMark As String = "'"
    Public Const FirstDayOf1900 As String = "1900-1-1"
    Public Const LastDayOfTheYear As String = "2018-12-31" '12/31/2018

    ''' <summary>
    ''' Strips hyphens, keeps at most nine characters, and formats only when the result parses as an
    ''' Int32. A nine-digit SSN becomes 3-2-4 and any other nine-digit ID becomes 2-7; shorter
    ''' numeric input is returned unformatted, so "1234567" stays "1234567".
    ''' </summary>
    Public Function GetFormattedTaxId(ByVal taxId As String, ByVal isTaxIdSsn As Boolean) As String
        'GC numbers can be 7, 8 or 9 digits
        Dim digitsOnlyTaxId As String = StringUtil.GetLeft((If(taxId, String.Empty).Replace("-", "")), 9)
        Dim numberNotANumber As String = digitsOnlyTaxId.ToString
        Dim parseNumber As Integer = Nothing 'int32, following Int32.Parse
        If (Int32.TryParse(numberNotANumber, parseNumber)) Then
            If digitsOnlyTaxId.Length < 9 Then
                Return digitsOnlyTaxId
            Else
                If isTaxIdSsn = True Then
                    ' The second insert index counts the first hyphen: "123456789" becomes
                    ' "123-456789", and inserting at 6 then gives "123-45-6789".
                    Return digitsOnlyTaxId.Insert(3, "-").Insert(6, "-")
                Else
                    ' For example, "123456789" becomes "12-3456789".
                    Return digitsOnlyTaxId.Insert(2, "-")
                End If
            End If
        Else
            ' Reached when the trimmed text is not an Int32. Text that IsNumeric still accepts,
            ' such as "12.5", returns Nothing, and so does null or empty input; other text such as
            ' "12-ab" returns the caller's original string with its hyphens.
            If String.IsNullOrEmpty(taxId) = False AndAlso IsNumeric(digitsOnlyTaxId) = False Then 'Add this answer when it's valid, but don't apply any formatting, just echo back what was entered.
                Return taxId
            Else
                Return Nothing
            End If
        End If
    End Function


    ''' <summary>
    ''' Parses with the current culture and reformats with a .NET format string, so "1234.5" with
    ''' "N2" gives "1,234.50" under en-US; unparseable input is returned unchanged.
    ''' </summary>
    Public Function FormatStringToFormattedNumberString(ByVal numberToFormat As String, ByVal stringFormat As String) As String
        Dim documentationValue As Decimal = Nothing
        If Decimal.TryParse(numberToFormat, documentationValue) Then
            Return documentationValue.ToString(stringFormat)
        Else
            Return numberToFormat
        End If
    End Function


    ''' <summary>
    ''' A length of zero or less yields an empty string; a length greater than value's length makes
    ''' Substring throw ArgumentOutOfRangeException, so callers must keep it within range.
    ''' </summary>
    Public Function GetRight(ByVal value As String, ByVal length As Integer) As String
        Dim sRight As String = ""
        If length > 0 Then
            sRight = value.Substring(value.Length - length)
        End If
        Return sRight
    End Function


    ''' <summary>
    ''' Clamps length to the string, so "12345" with 9 gives "12345"; a negative length still
    ''' reaches Substring and throws.
    ''' </summary>
    Public Function GetLeft2(ByVal value As String, ByVal length As Integer) As String
        Dim sLeft As String = ""
        If length > value.Length Then length = value.Length
        sLeft = value.Substring(0, length)
        Return sLeft
    End Function

    ''' <summary>
    ''' Only Double and String arguments produce text; any other type, including Integer, and
    ''' Nothing give an empty string, because TryCast does not convert them.
    ''' </summary>
    Public Function GetLeft(ByVal value As Object, ByVal length As Integer) As String
        Dim sValue As String
        Dim sLeft As String

        If TypeOf value Is Double Then
            sValue = value.ToString
        Else
            sValue = TryCast(value, String)
        End If

        If IsNothing(sValue) Then
            sLeft = String.Empty
        Else
            sLeft = GetLeft2(sValue, length)
        End If

        Return sLeft
    End Function




    ''' <summary>
    ''' Removes hyphens and parentheses while keeping spaces, then splits the first ten characters
    ''' as 3-3-4 and puts anything past the tenth after " x ". So "(555)123-4567" gives
    ''' "555-123-4567" and "555123456789" gives "555-123-4567 x 89"; fewer than ten characters
    ''' returns an empty string.
    ''' </summary>
    Public Function ConvertPhoneFormat(ByVal strIn As String) As String
        Dim strReturn As String = String.Empty
        'First Strip the String of Unwanted Chars
        Dim chars() As Char = "-()".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In strIn
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        strIn = sb.ToString
        ' Inputstring 10 Digit Format
        If strIn.Length = 10 Then

            strReturn = strIn.Substring(0, 3) & "-" & strIn.Substring(3, 3) & "-" & strIn.Substring(6, 4)
            ' Inputstring of more then 10 chars assuming extension is added
        ElseIf strIn.Length > 10 Then
            strReturn = strIn.Substring(0, 3) & "-" & strIn.Substring(3, 3) & "-" & strIn.Substring(6, 4) & " x " & strIn.Substring(10)
        End If

        Return strReturn
    End Function

    ''' <summary>
    ''' Adds at most one hyphen, and only at exactly 3 or 7 characters: "555" becomes "555-" and
    ''' "555-123" becomes "555-123-"; every other length is returned as is.
    ''' </summary>
    Public Function FormatPhone(ByVal strIn As String) As String
        If strIn.Length = 3 Then
            strIn = strIn.ToString() & "-"
        ElseIf strIn.Length = 7 Then
            strIn = strIn.ToString() & "-"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Appends a hyphen only to a five-character string, so "12345" becomes "12345-".
    ''' </summary>
    Public Function FormatZipCode(ByVal strIn As String) As String
        If strIn.Length = 5 Then
            strIn = strIn.ToString() & "-"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Appends a slash at exactly 2 or 5 characters, turning "12" into "12/" and "12/31" into
    ''' "12/31/".
    ''' </summary>
    Public Function FormatDate(ByVal strIn As String) As String
        If strIn.Length = 2 Then
            strIn = strIn.ToString() & "/"
        ElseIf strIn.Length = 5 Then
            strIn = strIn.ToString() & "/"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Appends a hyphen at exactly 3 or 6 characters: "123" gives "123-" and "123-45" gives
    ''' "123-45-".
    ''' </summary>
    Public Function FormatSsn(ByVal strIn As String) As String
        If strIn.Length = 3 Then
            strIn = strIn.ToString() & "-"
        ElseIf strIn.Length = 6 Then
            strIn = strIn.ToString() & "-"
        End If
        Return strIn
    End Function

    ''' <summary>
    ''' Replaces only one kind of separator with hyphens: slashes when any are present, otherwise
    ''' periods, so "123.45/6789" gives "123.45-6789". Empty input, and Nothing because Len treats
    ''' it as zero, come back unchanged.
    ''' </summary>
    Public Function CorrectFormatSsn(ByVal strIn As String) As String
        Dim strOut As String = String.Empty
        Dim sReplace As String = "-"
        Dim sReplaced As String = ""
        CorrectFormatSsn = strIn
        If Len(strIn) = 0 Then
        Else
            If InStr(strIn, "/") > 0 Then
                sReplaced = "/"
                strOut = Replace(strIn, sReplaced, sReplace)
            ElseIf InStr(strIn, ".") > 0 Then
                sReplaced = "."
                strOut = Replace(strIn, sReplaced, sReplace)
            Else
                strOut = strIn
            End If
            CorrectFormatSsn = strOut
        End If
        Return CorrectFormatSsn
    End Function

    ''' <summary>
    ''' Appends a hyphen only to a two-character string.
    ''' </summary>
    Public Function FormatFedId(ByVal strIn As String) As String
        If strIn.Length = 2 Then
            strIn = strIn.ToString() & "-"
        End If
        Return strIn
    End Function

    Public Function FormatIrsAmount(ByVal strIn As String) As String
        strIn = Format(strIn, "#########0.00")
        Return strIn
    End Function

    ''' <summary>
    ''' Keeps ASCII letters and digits only, so spaces and all punctuation are removed: "A-1 b"
    ''' gives "A1b".
    ''' </summary>
    Public Function AlphaNumericOnly(ByVal strIn As String) As String
        AlphaNumericOnly = System.Text.RegularExpressions.Regex.Replace(strIn, "[^0-9a-zA-Z]", "")
    End Function

    ''' <summary>
    ''' Groups the text as 4, 4 and the rest, separated by spaces: "ABCD1234EF" gives "ABCD 1234 EF"
    ''' and "ABCDE" gives "ABCD E". Four or fewer characters are unchanged, and null or whitespace
    ''' input gives an empty string. The ByRef argument is read but not reassigned.
    ''' </summary>
    Public Function FormatProductKey(ByRef strIn As String) As String
        Dim sFmtProdKey As String = String.Empty
        If Not String.IsNullOrWhiteSpace(strIn) Then
            If strIn.Length >= 9 Then
                sFmtProdKey = strIn.Substring(0, 4) & " " & strIn.Substring(4, 4) & " " & strIn.Substring(8, (strIn.Length - 8))
            ElseIf strIn.Length >= 5 Then
                sFmtProdKey = strIn.Substring(0, 4) & " " & strIn.Substring(4, (strIn.Length - 4))
            Else
                sFmtProdKey = strIn.Substring(0, (strIn.Length))
            End If
        End If
        Return sFmtProdKey
    End Function

    ''' <summary>
    ''' Takes the first two and last seven characters, so "123456789" and the already hyphenated
    ''' "12-3456789" both give "12-3456789"; fewer than seven characters throws.
    ''' </summary>
    Public Function ShowFedId(ByVal strIn As String) As String
        Dim sFmtFedId As String = strIn.Substring(0, 2) & "-" & strIn.Substring((strIn.Length - 7), 7)
        Return sFmtFedId
    End Function

    ''' <summary>
    ''' Takes characters 0-2, 3-4 and the last four, so the undelimited digits "123456789" give
    ''' "123-45-6789"; fewer than five characters throws.
    ''' </summary>
    Public Function ShowSsn(ByVal strIn As String) As String
        Dim sFmtFedId As String = strIn.Substring(0, 3) & "-" & strIn.Substring(3, 2) & "-" & strIn.Substring((strIn.Length - 4), 4)
        Return sFmtFedId
    End Function

    ''' <summary>
    ''' Drops each character found in the set and keeps the rest in order; hyphen, period, comma,
    ''' apostrophe, ampersand, # and spaces survive.
    ''' </summary>
    Public Function TrimCharIrs(ByVal text As String) As String
        Dim chars() As Char = "\/:*?""<>|@!$%^=+~`[]{};()_".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Same as TrimCharIrs except that the set also removes the ampersand.
    ''' </summary>
    Public Function TrimCharSsa(ByVal text As String) As String
        Dim chars() As Char = "\/:*?""<>|@!$%^=+~`[]{};&()_".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Removes brackets, #, underscore and assorted symbols, but keeps hyphens, ampersands,
    ''' apostrophes, slashes, commas, periods, double quotes and spaces.
    ''' </summary>
    Public Function TrimChar(ByVal text As String) As String
        Dim chars() As Char = "$<>?|*:~`!@%^({[)}]+=;#_".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Unlike the other trims, this set includes the space, comma, apostrophe and hyphen, so "A-1,
    ''' B" gives "A1B"; #, &amp;, underscore, slashes and periods remain.
    ''' </summary>
    Public Function TrimEFile(ByVal text As String) As String
        Dim chars() As Char = "$< >?|'*:,~`!@%^({[)}]-+=;".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function


    ''' <summary>
    ''' Removes every comma, so "1,234,567" gives "1234567".
    ''' </summary>
    Public Function TrimComma(ByVal text As String) As String
        Dim strFind As String = ","
        'leaving blank for nothing
        TrimComma = Replace(text, strFind, "")
        Return TrimComma
    End Function

    ''' <summary>
    ''' Besides brackets and symbols, also removes apostrophes, hyphens, #, &amp;, slashes and
    ''' periods; double quotes and spaces are kept.
    ''' </summary>
    Public Function TrimSymbol(ByVal text As String) As String 'remove all special chars and leave space
        Dim chars() As Char = "$<>?|'*:,~`!@%^({[)}]-+=;#&_\/.".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Differs from TrimSymbol only in keeping the ampersand and the apostrophe.
    ''' </summary>
    Public Function TrimSymbolKeepAmpersand(ByVal text As String) As String 'remove all special chars and leave space
        Dim chars() As Char = "$<>?|*:,~`!@%^({[)}]-+=;#_\/.".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Differs from TrimSymbol only in keeping the hyphen.
    ''' </summary>
    Public Function TrimSymbolKeepHyphen(ByVal text As String) As String
        Dim chars() As Char = "$<>?|'*:,~`!@%^({[)}]+=;#&_\/.".ToCharArray
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In text
            If Array.IndexOf(chars, c) = -1 Then
                sb.Append(c)
            End If
        Next
        text = sb.ToString
        Return text
    End Function

    ''' <summary>
    ''' Replaces each apostrophe with the one-character DoubleQuotes value, so O'Neil becomes
    ''' O"Neil; empty or Nothing input is returned as is.
    ''' </summary>
    Public Function DoubleQuote(ByVal text As String) As String
        Dim sRplc As String = DoubleQuotes
        Dim sRplcd As String = SingleQuotes
        DoubleQuote = text
        If Len(text) = 0 Then
        Else
            DoubleQuote = Replace(text, sRplcd, sRplc)
        End If
        Return DoubleQuote
    End Function

    ''' <summary>
    ''' Reverses DoubleQuote: every double-quote character becomes an apostrophe.
    ''' </summary>
    Public Function SingleQuote(ByVal text As String) As String
        Dim sRplc As String = DoubleQuotes
        Dim sRplcd As String = SingleQuotes
        SingleQuote = text
        If Len(text) = 0 Then
        Else
            SingleQuote = Replace(text, sRplc, sRplcd)
        End If
        Return SingleQuote
    End Function

    ''' <summary>
    ''' Removes every hyphen, so "123-45-6789" gives "123456789".
    ''' </summary>
    Public Function ResetSsn(ByVal text As String) As String
        Dim sRplcd As String = "-"
        ResetSsn = text
        If Len(text) = 0 Then
        Else
            ResetSsn = Replace(text, sRplcd, "")
        End If
        Return ResetSsn
    End Function

    ''' <summary>
    ''' Increments an alphanumeric string like an odometer, working from the right and carrying
    ''' while IncChr reports a rollover. "ab12" gives "ab13", "a9" gives "b0", and "z9" gives "1a0"
    ''' because the carry ran off the left end. Because inString is ByRef and is shortened as
    ''' characters are consumed, the caller's variable keeps only the untouched prefix: "ab1" in the
    ''' first case and empty in the others.
    ''' </summary>
    Public Function IncString(ByRef inString As String) As String
        Dim sRefStr As String, Incing As Boolean, retStr As String = ""
        Incing = True
        Do While Incing And Len(inString) > 0
            sRefStr = Right(inString, 1)
            inString = Left(inString, Len(inString) - 1)
            ' A symbol reached by the carry is dropped, because IncChr returns an empty string and
            ' clears the carry: "x-9" gives "x0".
            retStr = IncChr(sRefStr, Incing) & retStr
        Loop
        If Incing Then
            retStr = "1" & retStr
        Else
            retStr = inString & retStr
        End If
        Return retStr
    End Function

    ''' <summary>
    ''' Digits, lower-case letters and upper-case letters each wrap within their own range, so "9",
    ''' "z" and "Z" return "0", "a" and "A" with bRollOver set; any other character returns an empty
    ''' string with no rollover.
    ''' </summary>
    Private Function IncChr(ByRef inChr As String, ByRef bRollOver As Boolean) As String
        bRollOver = False
        If inChr >= "0" And inChr <= "9" Then
            If inChr < "9" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "0"
            End If
        ElseIf inChr >= "a" And inChr <= "z" Then
            If inChr < "z" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "a"
            End If
        ElseIf inChr >= "A" And inChr <= "Z" Then
            If inChr < "Z" Then
                Return Chr(Asc(inChr) + 1)
            Else
                bRollOver = True
                Return "A"
            End If
        Else
            Return ""
        End If
    End Function

    Public Function Parse(ByVal param1 As String, ByVal param2 As String) As String
        Return String.Empty
    End Function
    ''' <summary>
    ''' Returns Nothing rather than zero when s does not parse under the current culture, so callers
    ''' can tell a missing value from 0.
    ''' </summary>
    Public Function ParseDecimal(ByVal s As String) As Nullable(Of Decimal)
        Dim n As Decimal
        If Decimal.TryParse(s, n) Then
            Return n
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Returns the literal text "Null" for "", "0" or "0.00", and for Nothing too because VB's =
    ''' treats it as empty. Any other input has its commas stripped, so "1,250.00" gives "1250.00",
    ''' and other zero spellings such as "0.0" pass through.
    ''' </summary>
    Public Function ValueOrNull(ByVal strIn As String) As String
        Dim strReturn As String = ""
        If strIn = "" Then
            strReturn = "Null"
        ElseIf strIn = "0" Then
            strReturn = "Null"
        ElseIf strIn = "0.00" Then
            strReturn = "Null"
        Else
            strReturn = Replace(strIn, ",", "")
        End If
        Return strReturn
    End Function

    ''' <summary>
    ''' \s also matches tabs and line breaks, so any run of two or more whitespace characters
    ''' becomes one space, while a lone tab is left alone.
    ''' </summary>
    Public Function RemoveDupSpaces(ByVal text As String) As String
        Dim newText As String
        newText = System.Text.RegularExpressions.Regex.Replace(text, "\s{2,}", " ")
        Return newText
    End Function

End Module
