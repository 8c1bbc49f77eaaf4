' Helpers for fixed-width text output and character normalisation. TrimToLength pads or cuts a
' string to an exact width, and TrimQuoted strips one double quote from each end. ToHarfKatakana
' first runs StrConv over its input, then sends each resulting character through a Select Case
' that keeps a small set as is, rewrites listed code points into one or two others, and keeps or
' drops the rest. HankakuKatakanaToUpper works one character at a time on that output and rewrites
' nine of its code points. No member reads or writes state shared with another.
Imports System.Globalization
Imports System.Text.RegularExpressions

Module StringFormat

    ''' <summary>
    ''' A shared "ja-JP" CultureInfo. GetCultureInfo returns a cached, read-only instance, so every
    ''' caller gets the same object.
    ''' </summary>
    Public jpCulture As CultureInfo = CultureInfo.GetCultureInfo("ja-JP")

    ''' <summary>
    ''' Always returns exactly length characters. "abc" with length 5 gives "abc" plus two padChar,
    ''' and "abcdef" with length 4 gives "abcd". A negative length makes PadRight throw
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Public Function TrimToLength(ByVal str As String, ByVal length As Integer, Optional ByVal padChar As Char = " "c) As String
        Dim s As String = str.PadRight(length, padChar)
        ' PadRight never shortens, so a longer input still needs to be cut with Remove.
        If s.Length > length Then
            Return s.Remove(length)
        End If
        Return s
    End Function

    Public Function ToHarfKatakana(ByVal m As Match, Optional ByVal removeInvalid As Boolean = False) As String
        ' Converts only the matched text, so this overload can serve as a MatchEvaluator for
        ' Regex.Replace.
        Return ToHarfKatakana(m.Value, removeInvalid)
    End Function

    Public Function ToHarfKatakana(ByVal str As String, Optional ByVal removeInvalid As Boolean = False) As String
        Dim list As New List(Of Char)
        Dim tmp As String
        '全半角カタカナ変換
        tmp = StrConv(str, VbStrConv.Katakana Or VbStrConv.Narrow Or VbStrConv.Uppercase)
        ' Output can be longer than the input: each case in the two groups starting at 123 and 184
        ' writes two characters for one.
        For Each c As Char In tmp
            Select Case c
                ' These characters pass through unchanged: space, digits, capital letters and the
                ' 65382–65439 range. Because this case is checked first, a character in that range
                ' never reaches the remapping cases below.
                Case " "c, "0"c To "9"c, "A"c To "Z"c, ChrW(65382) To ChrW(65439)
                    list.Add(c)
                ' From here on, each case takes a pair of code points exactly 96 apart, for
                ' example 12354 and 12450, and both map to the same output. This makes the result
                ' the same whichever member of the pair StrConv left.
                Case ChrW(12354), ChrW(12450)
                    list.Add(ChrW(65393))
                Case ChrW(12356), ChrW(12452)
                    list.Add(ChrW(65394))
                Case ChrW(12358), ChrW(12454)
                    list.Add(ChrW(65395))
                Case ChrW(12360), ChrW(12456)
                    list.Add(ChrW(65396))
                Case ChrW(12362), ChrW(12458)
                    list.Add(ChrW(65397))
                Case ChrW(12363), ChrW(12459)
                    list.Add(ChrW(65398))
                Case ChrW(12365), ChrW(12461)
                    list.Add(ChrW(65399))
                Case ChrW(12367), ChrW(12463)
                    list.Add(ChrW(65400))
                Case ChrW(12369), ChrW(12465)
                    list.Add(ChrW(65401))
                Case ChrW(12371), ChrW(12467)
                    list.Add(ChrW(65402))
                Case ChrW(12373), ChrW(12469)
                    list.Add(ChrW(65403))
                Case ChrW(12375), ChrW(12471)
                    list.Add(ChrW(65404))
                Case ChrW(12377), ChrW(12473)
                    list.Add(ChrW(65405))
                Case ChrW(12379), ChrW(12475)
                    list.Add(ChrW(65406))
                Case ChrW(12381), ChrW(12477)
                    list.Add(ChrW(65407))
                Case ChrW(12383), ChrW(12479)
                    list.Add(ChrW(65408))
                Case ChrW(12385), ChrW(12481)
                    list.Add(ChrW(65409))
                Case ChrW(12388), ChrW(12484)
                    list.Add(ChrW(65410))
                Case ChrW(12390), ChrW(12486)
                    list.Add(ChrW(65411))
                Case ChrW(12392), ChrW(12488)
                    list.Add(ChrW(65412))
                Case ChrW(12394), ChrW(12490)
                    list.Add(ChrW(65413))
                Case ChrW(12395), ChrW(12491)
                    list.Add(ChrW(65414))
                Case ChrW(12396), ChrW(12492)
                    list.Add(ChrW(65415))
                Case ChrW(12397), ChrW(12493)
                    list.Add(ChrW(65416))
                Case ChrW(12398), ChrW(12494)
                    list.Add(ChrW(65417))
                Case ChrW(12399), ChrW(12495)
                    list.Add(ChrW(65418))
                Case ChrW(12402), ChrW(12498)
                    list.Add(ChrW(65419))
                Case ChrW(12405), ChrW(12501)
                    list.Add(ChrW(65420))
                Case ChrW(12408), ChrW(12504)
                    list.Add(ChrW(65421))
                Case ChrW(12411), ChrW(12507)
                    list.Add(ChrW(65422))
                Case ChrW(12414), ChrW(12510)
                    list.Add(ChrW(65423))
                Case ChrW(12415), ChrW(12511)
                    list.Add(ChrW(65424))
                Case ChrW(12416), ChrW(12512)
                    list.Add(ChrW(65425))
                Case ChrW(12417), ChrW(12513)
                    list.Add(ChrW(65426))
                Case ChrW(12418), ChrW(12514)
                    list.Add(ChrW(65427))
                Case ChrW(12420), ChrW(12516)
                    list.Add(ChrW(65428))
                Case ChrW(12422), ChrW(12518)
                    list.Add(ChrW(65429))
                Case ChrW(12424), ChrW(12520)
                    list.Add(ChrW(65430))
                Case ChrW(12425), ChrW(12521)
                    list.Add(ChrW(65431))
                Case ChrW(12426), ChrW(12522)
                    list.Add(ChrW(65432))
                Case ChrW(12427), ChrW(12523)
                    list.Add(ChrW(65433))
                Case ChrW(12428), ChrW(12524)
                    list.Add(ChrW(65434))
                Case ChrW(12429), ChrW(12525)
                    list.Add(ChrW(65435))
                Case ChrW(12431), ChrW(12527)
                    list.Add(ChrW(65436))
                Case ChrW(12434), ChrW(12530)
                    list.Add(ChrW(65382))
                Case ChrW(12435), ChrW(12531)
                    list.Add(ChrW(65437))

                ' Each case in this group writes a base character followed by ChrW(65438). For
                ' example, ChrW(12460) becomes ChrW(65398) & ChrW(65438). The base is the one the
                ' table gives to the pair one code point lower.
                Case ChrW(12364), ChrW(12460)
                    list.Add(ChrW(65398))
                    list.Add(ChrW(65438))
                Case ChrW(12366), ChrW(12462)
                    list.Add(ChrW(65399))
                    list.Add(ChrW(65438))
                Case ChrW(12368), ChrW(12464)
                    list.Add(ChrW(65400))
                    list.Add(ChrW(65438))
                Case ChrW(12370), ChrW(12466)
                    list.Add(ChrW(65401))
                    list.Add(ChrW(65438))
                Case ChrW(12372), ChrW(12468)
                    list.Add(ChrW(65402))
                    list.Add(ChrW(65438))
                Case ChrW(12374), ChrW(12470)
                    list.Add(ChrW(65403))
                    list.Add(ChrW(65438))
                Case ChrW(12376), ChrW(12472)
                    list.Add(ChrW(65404))
                    list.Add(ChrW(65438))
                Case ChrW(12378), ChrW(12474)
                    list.Add(ChrW(65405))
                    list.Add(ChrW(65438))
                Case ChrW(12380), ChrW(12476)
                    list.Add(ChrW(65406))
                    list.Add(ChrW(65438))
                Case ChrW(12382), ChrW(12478)
                    list.Add(ChrW(65407))
                    list.Add(ChrW(65438))
                Case ChrW(12384), ChrW(12480)
                    list.Add(ChrW(65408))
                    list.Add(ChrW(65438))
                Case ChrW(12386), ChrW(12482)
                    list.Add(ChrW(65409))
                    list.Add(ChrW(65438))
                Case ChrW(12389), ChrW(12485)
                    list.Add(ChrW(65410))
                    list.Add(ChrW(65438))
                Case ChrW(12391), ChrW(12487)
                    list.Add(ChrW(65411))
                    list.Add(ChrW(65438))
                Case ChrW(12393), ChrW(12489)
                    list.Add(ChrW(65412))
                    list.Add(ChrW(65438))
                Case ChrW(12400), ChrW(12496)
                    list.Add(ChrW(65418))
                    list.Add(ChrW(65438))
                Case ChrW(12403), ChrW(12499)
                    list.Add(ChrW(65419))
                    list.Add(ChrW(65438))
                Case ChrW(12406), ChrW(12502)
                    list.Add(ChrW(65420))
                    list.Add(ChrW(65438))
                Case ChrW(12409), ChrW(12505)
                    list.Add(ChrW(65421))
                    list.Add(ChrW(65438))
                Case ChrW(12412), ChrW(12508)
                    list.Add(ChrW(65422))
                    list.Add(ChrW(65438))

                ' Like the group above, but the second character is ChrW(65439). For example,
                ' ChrW(12401) becomes ChrW(65418) & ChrW(65439), and ChrW(65418) is also the
                ' output for 12399.
                Case ChrW(12401), ChrW(12497)
                    list.Add(ChrW(65418))
                    list.Add(ChrW(65439))
                Case ChrW(12404), ChrW(12500)
                    list.Add(ChrW(65419))
                    list.Add(ChrW(65439))
                Case ChrW(12407), ChrW(12503)
                    list.Add(ChrW(65420))
                    list.Add(ChrW(65439))
                Case ChrW(12410), ChrW(12506)
                    list.Add(ChrW(65421))
                    list.Add(ChrW(65439))
                Case ChrW(12413), ChrW(12509)
                    list.Add(ChrW(65422))
                    list.Add(ChrW(65439))

                ' These pairs map to single characters in 65383–65391. HankakuKatakanaToUpper can
                ' later rewrite exactly these nine outputs.
                Case ChrW(12353), ChrW(12449)
                    list.Add(ChrW(65383))
                Case ChrW(12355), ChrW(12451)
                    list.Add(ChrW(65384))
                Case ChrW(12357), ChrW(12453)
                    list.Add(ChrW(65385))
                Case ChrW(12359), ChrW(12455)
                    list.Add(ChrW(65386))
                Case ChrW(12361), ChrW(12457)
                    list.Add(ChrW(65387))
                Case ChrW(12419), ChrW(12515)
                    list.Add(ChrW(65388))
                Case ChrW(12421), ChrW(12517)
                    list.Add(ChrW(65389))
                Case ChrW(12423), ChrW(12519)
                    list.Add(ChrW(65390))
                Case ChrW(12387), ChrW(12483)
                    list.Add(ChrW(65391))

                ' An unlisted character, such as punctuation, is kept by default. With
                ' removeInvalid set it is dropped, so the result holds only characters from the
                ' cases above.
                Case Else
                    If Not removeInvalid Then
                        list.Add(c)
                    End If
            End Select
        Next
        Return New String(list.ToArray)
    End Function

    Public Function HankakuKatakanaToUpper(ByVal str As String) As String
        Dim list As New List(Of Char)
        For Each c As Char In str
            Select Case c
                Case ChrW(65383)
                    list.Add(ChrW(65393))
                Case ChrW(65384)
                    list.Add(ChrW(65394))
                Case ChrW(65385)
                    list.Add(ChrW(65395))
                Case ChrW(65386)
                    list.Add(ChrW(65396))
                Case ChrW(65387)
                    list.Add(ChrW(65397))
                Case ChrW(65388)
                    list.Add(ChrW(65428))
                Case ChrW(65389)
                    list.Add(ChrW(65429))
                Case ChrW(65390)
                    list.Add(ChrW(65430))
                Case ChrW(65391)
                    list.Add(ChrW(65410))
                ' Any other character, including text never run through ToHarfKatakana, is copied
                ' as is.
                Case Else
                    list.Add(c)
            End Select
        Next
        Return New String(list.ToArray)
    End Function

    ''' <summary>
    ''' Removes at most one quote from each end, and each end is checked on its own. For example,
    ''' "abc with a leading quote only gives abc, a value wrapped in doubled quotes keeps one
    ''' quote on each side, and a lone quote gives an empty string.
    ''' </summary>
    Public Function TrimQuoted(ByVal str As String) As String
        ' First and Last are the Enumerable extensions over the string's characters. An empty
        ' string makes First throw InvalidOperationException, so callers must pass at least one
        ' character.
        Dim leftIndex As Integer = If(str.First = """"c, 1, 0)
        ' The length guard stops a lone quote from being counted as both the opening and the
        ' closing quote. Without it, the length passed to Substring would be 1 - 2 = -1, and
        ' Substring would throw.
        Dim rightIndex As Integer = If(str.Length > leftIndex AndAlso str.Last = """"c, 1, 0)
        ' The start is leftIndex and the length is the total minus the removed ends. For "\"abc\""
        ' that is Substring(1, 5 - 2), which gives abc.
        Return str.Substring(leftIndex, str.Length - (leftIndex + rightIndex))
    End Function

End Module
