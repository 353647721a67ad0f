' Turns dates in the Persian (Solar Hijri) calendar into display text for pages and controls.
' date2text reads a date string by fixed position: the year in characters 1–4, the month in 6–7
' and the day in the last two. It spells the date as an ordinal day, the month name with a suffix,
' and the year in words built group by group. datee writes today's date in that slash-separated
' form into a control. datee_simple, datee_simple_today and datee_sidebar also read today from
' System.Globalization.PersianCalendar, and either return the result as text or write its parts
' into the Text of controls passed in. Three spells a number up to 999 on its own, and no field is
' shared between calls.
Partial Public Class master


    ''' <summary>
    ''' Builds the result in three parts and joins them only at the end: the month name plus a
    ''' suffix from characters 6–7, the ordinal day from the last two characters, and the year from
    ''' the first four. Each slice is read with Val, so the month and day must be two digits with
    ''' leading zeros. datee writes dates in exactly that form. The result is the day word, a space,
    ''' the month part, a space, and the year words.
    ''' </summary>
    Public Function date2text(ByVal dd As String) As String
        ' x1 holds each slice cut from dd, x3 the ordinal day word, and x2 each single number word
        ' while the year is spelled.
        Dim x2, x1, x3 As String
        ' num holds the day and later the whole year; grp is the three-digit group being spelled,
        ' num2 its last two digits, digit its units digit, and ss the digit or value currently
        ' looked up.
        Dim num, num2, ss, grp, digit As Integer

        ' The function name doubles as the buffer for the month part, so an unmatched month leaves
        ' only the suffix added below.
        date2text = ""
        x3 = ""
        ' For '1402/05/09' the slice is '05' and Val gives 5. An unpadded '1402/5/9' gives '5/',
        ' which Val still reads as 5, because Val stops at the first non-digit.
        x1 = Mid(dd, 6, 2)
        ss = Val(x1)
        ' Months outside 1–12 match no case and leave the month name empty. This includes the 0
        ' that Val returns for a non-numeric slice.
        Select Case ss
            Case 1
                date2text = "فروردین"
            Case 2
                date2text = "اردیبهشت"
            Case 3
                date2text = "خرداد"
            Case 4
                date2text = "تیر"
            Case 5
                date2text = "مرداد"
            Case 6
                date2text = "شهریور"
            Case 7
                date2text = "مهر"
            Case 8
                date2text = "آبان"
            Case 9
                date2text = "آذر"
            Case 10
                date2text = "دی"
            Case 11
                date2text = "بهمن"
            Case 12
                date2text = "اسفند"
        End Select
        ' The suffix is added in every case, even when no month name was found.
        date2text = date2text & " ماه"

        ' For '1402/05/09' the last two characters are '09' and Val gives 9. For the unpadded
        ' '1402/5/9' they are '/9', Val gives 0, and no day word is chosen.
        x1 = Right(dd, 2)
        num = Val(x1)
        ' Days outside 1–31 leave x3 empty, and the final result then starts with the separating
        ' space.
        Select Case num
            Case 1
                x3 = "یکم"
            Case 2
                x3 = "دوم"
            Case 3
                x3 = "سوم"
            Case 4
                x3 = "چهارم"
            Case 5
                x3 = "پنجم"
            Case 6
                x3 = "ششم"
            Case 7
                x3 = "هفتم"
            Case 8
                x3 = "هشتم"
            Case 9
                x3 = "نهم"
            Case 10
                x3 = "دهم"
            Case 11
                x3 = "یازدهم"
            Case 12
                x3 = "دوازدهم"
            Case 13
                x3 = "سیزدهم"
            Case 14
                x3 = "چهاردهم"
            Case 15
                x3 = "پانزدهم"
            Case 16
                x3 = "شانزدهم"
            Case 17
                x3 = "هفدهم"
            Case 18
                x3 = "هجدهم"
            Case 19
                x3 = "نوزدهم"
            Case 20
                x3 = "بیستم"
            Case 21
                x3 = "بیست و یکم"
            Case 22
                x3 = "بیست و دوم"
            Case 23
                x3 = "بیست و سوم"
            Case 24
                x3 = "بیست و چهارم"
            Case 25
                x3 = "بیست و پنجم"
            Case 26
                x3 = "بیست و ششم"
            Case 27
                x3 = "بیست و هفتم"
            Case 28
                x3 = "بیست و هشتم"
            Case 29
                x3 = "بیست و نهم"
            Case 30
                x3 = "سی ام"
            Case 31
                x3 = "سی و یکم"
        End Select
        ' The year becomes num. It is split into three groups of up to three digits each:
        ' millions, thousands, and the last three digits. Each group is worded by the same steps:
        ' the hundreds word, then the tens, then the units, joined with " و ".
        x1 = Left(dd, 4)
        ' Val reads only the four leading characters, so a year read here is at most 9999, and a
        ' non-numeric start gives 0. With 0 every group block below is skipped and t2 stays empty,
        ' so the year part of the result is blank.
        num = Val(x1)

        ' t1 collects the words of the higher groups already spelled. t2 holds the current group's
        ' words and, once the last block has run, the whole year text that the result uses.
        Dim t2, t1 As String
        ' Set when the tens digit is 1. The word for 10–19 already covers the units digit, so the
        ' units lookup is skipped for that group.
        Dim ttt As Boolean
        t1 = ""
        t2 = ""
        ss = num

        ' Integer division keeps the millions, e.g. 2,500,000 \ 1,000,000 = 2. This group is
        ' spelled and then followed by the million word.
        grp = ss \ 1000000
        If grp > 0 Then
            ' The flag and buffers are cleared at the start of each group, so nothing carries over
            ' from an earlier group.
            ttt = False
            t2 = ""
            x2 = ""
            num2 = 0
            grp = grp
            ' grp is not changed inside this branch, so exactly one of this branch and the grp <
            ' 100 branch below runs for a group.
            If grp >= 100 Then
                ' The hundreds digit, e.g. 345 \ 100 = 3, picks one of nine hundreds words.
                ss = grp \ 100
                Select Case ss
                    Case 1
                        x2 = "يكصد"
                    Case 2
                        x2 = "دويست"
                    Case 3
                        x2 = "سيصد"
                    Case 4
                        x2 = "چهار صد"
                    Case 5
                        x2 = "پانصد"
                    Case 6
                        x2 = "ششصد"
                    Case 7
                        x2 = "هفتصد"
                    Case 8
                        x2 = "هشتصد"
                    Case 9
                        x2 = "نهصد"
                End Select
                ' Starting t2 with the hundreds word means every tens or units word after it is
                ' joined with ' و '.
                t2 = x2
                ' num2 keeps the last two digits and ss their tens digit, e.g. 345 gives num2 = 45
                ' and ss = 4.
                num2 = grp Mod 100
                ss = num2 \ 10
                ' A zero tens digit adds no word, so 402 goes straight from the hundreds word to
                ' the units word.
                If ss > 0 Then
                    Select Case ss
                        Case 1
                            ' For tens digit 1, the units digit selects the word for 10–19, e.g.
                            ' 315 gives digit 5 and the word for fifteen.
                            digit = num2 Mod 10
                            Select Case digit
                                Case 0
                                    x2 = "ده"
                                Case 1
                                    x2 = "يازده"
                                Case 2
                                    x2 = "دوازده"
                                Case 3
                                    x2 = "سيزده"
                                Case 4
                                    x2 = "چهارده"
                                Case 5
                                    x2 = "پانزده"
                                Case 6
                                    x2 = "شانزده"
                                Case 7
                                    x2 = "هفده"
                                Case 8
                                    x2 = "هجده"
                                Case 9
                                    x2 = "نوزده"
                            End Select
                            ttt = True
                        Case 2
                            x2 = "بيست"
                        Case 3
                            x2 = "سي"
                        Case 4
                            x2 = "چهل"
                        Case 5
                            x2 = "پنجاه"
                        Case 6
                            x2 = "شصت"
                        Case 7
                            x2 = "هفتاد"
                        Case 8
                            x2 = "هشتاد"
                        Case 9
                            x2 = "نود"
                    End Select
                    ' t2 is empty only when no hundreds word came before, and then no leading
                    ' joiner is written.
                    If t2 = "" Then
                        t2 = x2
                    Else
                        t2 = t2 & " و " & x2
                    End If
                End If
                ' Assigning num to ss here only resets the scratch value. The units word is
                ' skipped because the teen word already includes it.
                If ttt Then
                    ss = num
                Else
                    ' A zero units digit adds nothing, so 340 ends with the tens word for 40.
                    digit = num2 Mod 10
                    If digit > 0 Then
                        Select Case digit
                            Case 1
                                x2 = "يک"
                            Case 2
                                x2 = "دو"
                            Case 3
                                x2 = "سه"
                            Case 4
                                x2 = "چهار"
                            Case 5
                                x2 = "پنج"
                            Case 6
                                x2 = "شش"
                            Case 7
                                x2 = "هفت"
                            Case 8
                                x2 = "هشت"
                            Case 9
                                x2 = "نه"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                End If
            End If
            ' For a group below 100, t2 starts empty. The first word is then taken as it is, with
            ' no " و " in front.
            If grp < 100 Then
                ' grp is below 100 here, so num2 equals grp, e.g. 21 gives tens digit 2 and units
                ' digit 1.
                num2 = grp Mod 100
                ss = num2 \ 10
                If ss > 0 Then
                    Select Case ss
                        Case 1
                            digit = num2 Mod 10
                            Select Case digit
                                Case 0
                                    x2 = "ده"
                                Case 1
                                    x2 = "يازده"
                                Case 2
                                    x2 = "دوازده"
                                Case 3
                                    x2 = "سيزده"
                                Case 4
                                    x2 = "چهارده"
                                Case 5
                                    x2 = "پانزده"
                                Case 6
                                    x2 = "شانزده"
                                Case 7
                                    x2 = "هفده"
                                Case 8
                                    x2 = "هجده"
                                Case 9
                                    x2 = "نوزده"
                            End Select
                            ttt = True
                        Case 2
                            x2 = "بيست"
                        Case 3
                            x2 = "سي"
                        Case 4
                            x2 = "چهل"
                        Case 5
                            x2 = "پنجاه"
                        Case 6
                            x2 = "شصت"
                        Case 7
                            x2 = "هفتاد"
                        Case 8
                            x2 = "هشتاد"
                        Case 9
                            x2 = "نود"
                    End Select
                    If t2 = "" Then
                        t2 = x2
                    Else
                        t2 = t2 & " و " & x2
                    End If
                End If
                ' As in the branch above, a teen group never gets a separate units word.
                If ttt Then
                    ss = num
                Else
                    digit = num2 Mod 10
                    If digit > 0 Then
                        Select Case digit
                            Case 1
                                x2 = "يک"
                            Case 2
                                x2 = "دو"
                            Case 3
                                x2 = "سه"
                            Case 4
                                x2 = "چهار"
                            Case 5
                                x2 = "پنج"
                            Case 6
                                x2 = "شش"
                            Case 7
                                x2 = "هفت"
                            Case 8
                                x2 = "هشت"
                            Case 9
                                x2 = "نه"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                End If
            End If
            ' The million word follows the group words with a plain space.
            t2 = t2 & " ميليون"
            ' t1 now holds the millions text, which decides below whether the thousands are joined
            ' with ' و ' or with a space.
            t1 = t2
        End If

        ' ss is reset to the full year because the millions block overwrote it with single digits.
        ss = num
        ' When the lower six digits are zero, the thousands block and the last block are both
        ' skipped, and t2 keeps whatever the millions block built.
        If ss Mod 1000000 > 0 Then
            ' The thousands group is the middle three digits, e.g. 1402 gives (1402 Mod 1000000) \
            ' 1000 = 1, and 2,034,500 gives 34.
            grp = (ss Mod 1000000) \ 1000
            ' A zero middle group, as in 2,000,500, adds no thousand word and leaves t1 as the
            ' millions text.
            If grp > 0 Then
                ttt = False
                t2 = ""
                x2 = ""
                num2 = 0
                grp = grp
                ' Same word tables and joining rules as in the millions group, applied to the
                ' middle three digits.
                If grp >= 100 Then
                    ss = grp \ 100
                    Select Case ss
                        Case 1
                            x2 = "يكصد"
                        Case 2
                            x2 = "دويست"
                        Case 3
                            x2 = "سيصد"
                        Case 4
                            x2 = "چهار صد"
                        Case 5
                            x2 = "پانصد"
                        Case 6
                            x2 = "ششصد"
                        Case 7
                            x2 = "هفتصد"
                        Case 8
                            x2 = "هشتصد"
                        Case 9
                            x2 = "نهصد"
                    End Select
                    t2 = x2
                    num2 = grp Mod 100
                    ss = num2 \ 10
                    If ss > 0 Then
                        Select Case ss
                            Case 1
                                digit = num2 Mod 10
                                Select Case digit
                                    Case 0
                                        x2 = "ده"
                                    Case 1
                                        x2 = "يازده"
                                    Case 2
                                        x2 = "دوازده"
                                    Case 3
                                        x2 = "سيزده"
                                    Case 4
                                        x2 = "چهارده"
                                    Case 5
                                        x2 = "پانزده"
                                    Case 6
                                        x2 = "شانزده"
                                    Case 7
                                        x2 = "هفده"
                                    Case 8
                                        x2 = "هجده"
                                    Case 9
                                        x2 = "نوزده"
                                End Select
                                ttt = True
                            Case 2
                                x2 = "بيست"
                            Case 3
                                x2 = "سي"
                            Case 4
                                x2 = "چهل"
                            Case 5
                                x2 = "پنجاه"
                            Case 6
                                x2 = "شصت"
                            Case 7
                                x2 = "هفتاد"
                            Case 8
                                x2 = "هشتاد"
                            Case 9
                                x2 = "نود"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                    If ttt Then
                        ss = num
                    Else
                        ' Units step for the thousands group. It is skipped for a teen middle
                        ' group, e.g. 2,015,000 keeps only the word for fifteen before the
                        ' thousand word.
                        digit = num2 Mod 10
                        If digit > 0 Then
                            Select Case digit
                                Case 1
                                    x2 = "يک"
                                Case 2
                                    x2 = "دو"
                                Case 3
                                    x2 = "سه"
                                Case 4
                                    x2 = "چهار"
                                Case 5
                                    x2 = "پنج"
                                Case 6
                                    x2 = "شش"
                                Case 7
                                    x2 = "هفت"
                                Case 8
                                    x2 = "هشت"
                                Case 9
                                    x2 = "نه"
                            End Select
                            If t2 = "" Then
                                t2 = x2
                            Else
                                t2 = t2 & " و " & x2
                            End If
                        End If
                    End If
                End If
                ' Below 100, e.g. the group 1 in 1402, t2 is empty, so the first word is stored
                ' without a joiner.
                If grp < 100 Then
                    num2 = grp Mod 100
                    ss = num2 \ 10
                    If ss > 0 Then
                        Select Case ss
                            Case 1
                                digit = num2 Mod 10
                                Select Case digit
                                    Case 0
                                        x2 = "ده"
                                    Case 1
                                        x2 = "يازده"
                                    Case 2
                                        x2 = "دوازده"
                                    Case 3
                                        x2 = "سيزده"
                                    Case 4
                                        x2 = "چهارده"
                                    Case 5
                                        x2 = "پانزده"
                                    Case 6
                                        x2 = "شانزده"
                                    Case 7
                                        x2 = "هفده"
                                    Case 8
                                        x2 = "هجده"
                                    Case 9
                                        x2 = "نوزده"
                                End Select
                                ttt = True
                            Case 2
                                x2 = "بيست"
                            Case 3
                                x2 = "سي"
                            Case 4
                                x2 = "چهل"
                            Case 5
                                x2 = "پنجاه"
                            Case 6
                                x2 = "شصت"
                            Case 7
                                x2 = "هفتاد"
                            Case 8
                                x2 = "هشتاد"
                            Case 9
                                x2 = "نود"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                    If ttt Then
                        ss = num
                    Else
                        ' For a middle group of one digit, such as the 1 in 1402, this units word
                        ' is the whole group.
                        digit = num2 Mod 10
                        If digit > 0 Then
                            Select Case digit
                                Case 1
                                    x2 = "يک"
                                Case 2
                                    x2 = "دو"
                                Case 3
                                    x2 = "سه"
                                Case 4
                                    x2 = "چهار"
                                Case 5
                                    x2 = "پنج"
                                Case 6
                                    x2 = "شش"
                                Case 7
                                    x2 = "هفت"
                                Case 8
                                    x2 = "هشت"
                                Case 9
                                    x2 = "نه"
                            End Select
                            If t2 = "" Then
                                t2 = x2
                            Else
                                t2 = t2 & " و " & x2
                            End If
                        End If
                    End If
                End If
                ' With no millions, t1 is empty and the text begins with a space. For 1402 this
                ' gives a space, the word for one, a space, and the thousand word.
                If t1 = "" Then
                    t2 = t1 & " " & t2 & " هزار"
                Else
                    t2 = t1 & " و " & t2 & " هزار"
                End If
                ' t1 and t2 now both hold everything above the last three digits. For a year like
                ' 2000, where the last block is skipped, this therefore stays as the final year
                ' text.
                t1 = t2
            End If
        End If

        ' Reset again, since the thousands block left single digits in ss.
        ss = num
        ' Mod 1000000 then Mod 1000 keeps the last three digits, e.g. 1402 gives 402. A zero group
        ' skips the block.
        If ss Mod 1000000 Mod 1000 > 0 Then
            grp = ss Mod 1000000 Mod 1000
            ' Cleared as in the other groups, so a ttt left over from a teen thousands group
            ' cannot suppress the units word here.
            ttt = False
            t2 = ""
            x2 = ""
            num2 = 0
            grp = grp
            ' For 402 the hundreds digit is 4. The tens digit is 0, so no tens word is added, and
            ' the units word for 2 is joined with " و ".
            If grp >= 100 Then
                ss = grp \ 100
                Select Case ss
                    Case 1
                        x2 = "يكصد"
                    Case 2
                        x2 = "دويست"
                    Case 3
                        x2 = "سيصد"
                    Case 4
                        x2 = "چهار صد"
                    Case 5
                        x2 = "پانصد"
                    Case 6
                        x2 = "ششصد"
                    Case 7
                        x2 = "هفتصد"
                    Case 8
                        x2 = "هشتصد"
                    Case 9
                        x2 = "نهصد"
                End Select
                t2 = x2
                num2 = grp Mod 100
                ss = num2 \ 10
                If ss > 0 Then
                    Select Case ss
                        Case 1
                            digit = num2 Mod 10
                            Select Case digit
                                Case 0
                                    x2 = "ده"
                                Case 1
                                    x2 = "يازده"
                                Case 2
                                    x2 = "دوازده"
                                Case 3
                                    x2 = "سيزده"
                                Case 4
                                    x2 = "چهارده"
                                Case 5
                                    x2 = "پانزده"
                                Case 6
                                    x2 = "شانزده"
                                Case 7
                                    x2 = "هفده"
                                Case 8
                                    x2 = "هجده"
                                Case 9
                                    x2 = "نوزده"
                            End Select
                            ttt = True
                        Case 2
                            x2 = "بيست"
                        Case 3
                            x2 = "سي"
                        Case 4
                            x2 = "چهل"
                        Case 5
                            x2 = "پنجاه"
                        Case 6
                            x2 = "شصت"
                        Case 7
                            x2 = "هفتاد"
                        Case 8
                            x2 = "هشتاد"
                        Case 9
                            x2 = "نود"
                    End Select
                    If t2 = "" Then
                        t2 = x2
                    Else
                        t2 = t2 & " و " & x2
                    End If
                End If
                If ttt Then
                    ss = num
                Else
                    ' Units digit of the last group, e.g. 402 gives 2, which is joined after the
                    ' hundreds word.
                    digit = num2 Mod 10
                    If digit > 0 Then
                        Select Case digit
                            Case 1
                                x2 = "يک"
                            Case 2
                                x2 = "دو"
                            Case 3
                                x2 = "سه"
                            Case 4
                                x2 = "چهار"
                            Case 5
                                x2 = "پنج"
                            Case 6
                                x2 = "شش"
                            Case 7
                                x2 = "هفت"
                            Case 8
                                x2 = "هشت"
                            Case 9
                                x2 = "نه"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                End If
            End If
            ' For 2021 the last group is 21. The tens word for 20 is stored alone, then the word
            ' for one is joined with ' و '.
            If grp < 100 Then
                num2 = grp Mod 100
                ss = num2 \ 10
                If ss > 0 Then
                    Select Case ss
                        Case 1
                            digit = num2 Mod 10
                            Select Case digit
                                Case 0
                                    x2 = "ده"
                                Case 1
                                    x2 = "يازده"
                                Case 2
                                    x2 = "دوازده"
                                Case 3
                                    x2 = "سيزده"
                                Case 4
                                    x2 = "چهارده"
                                Case 5
                                    x2 = "پانزده"
                                Case 6
                                    x2 = "شانزده"
                                Case 7
                                    x2 = "هفده"
                                Case 8
                                    x2 = "هجده"
                                Case 9
                                    x2 = "نوزده"
                            End Select
                            ttt = True
                        Case 2
                            x2 = "بيست"
                        Case 3
                            x2 = "سي"
                        Case 4
                            x2 = "چهل"
                        Case 5
                            x2 = "پنجاه"
                        Case 6
                            x2 = "شصت"
                        Case 7
                            x2 = "هفتاد"
                        Case 8
                            x2 = "هشتاد"
                        Case 9
                            x2 = "نود"
                    End Select
                    If t2 = "" Then
                        t2 = x2
                    Else
                        t2 = t2 & " و " & x2
                    End If
                End If
                If ttt Then
                    ss = num
                Else
                    digit = num2 Mod 10
                    If digit > 0 Then
                        Select Case digit
                            Case 1
                                x2 = "يک"
                            Case 2
                                x2 = "دو"
                            Case 3
                                x2 = "سه"
                            Case 4
                                x2 = "چهار"
                            Case 5
                                x2 = "پنج"
                            Case 6
                                x2 = "شش"
                            Case 7
                                x2 = "هفت"
                            Case 8
                                x2 = "هشت"
                            Case 9
                                x2 = "نه"
                        End Select
                        If t2 = "" Then
                            t2 = x2
                        Else
                            t2 = t2 & " و " & x2
                        End If
                    End If
                End If
            End If
            ' Higher groups are joined to this one with ' و '. For 1402 the thousands text is
            ' followed by ' و ' and the words for 402, giving the words for one, thousand, four
            ' hundred and two.
            If t1 = "" Then
                t2 = t2
            Else
                t2 = t1 & " و " & t2
            End If
        End If

        ' The parts are joined in the order day, month, year with single spaces. The year text
        ' keeps its own leading space when it has a thousands group but no millions, so two spaces
        ' then separate month and year.
        date2text = x3 & " " & date2text & " " & t2

    End Function
    ''' <summary>
    ''' Maps a month number from 1 to 12 to its Persian name in calendar order. Any other value,
    ''' including 0 and negatives, returns a fixed fallback text, unlike date2text, which leaves the
    ''' name empty.
    ''' </summary>
    Function month_num_to_persian_name(ByVal month_num As Integer) As String

        Select Case month_num
            Case 1
                month_num_to_persian_name = "فروردین"

            Case 2
                month_num_to_persian_name = "اردیبهشت"

            Case 3
                month_num_to_persian_name = "خرداد"

            Case 4
                month_num_to_persian_name = "تیر"

            Case 5
                month_num_to_persian_name = "مرداد"

            Case 6
                month_num_to_persian_name = "شهریور"

            Case 7
                month_num_to_persian_name = "مهر"

            Case 8
                month_num_to_persian_name = "آبان"

            Case 9
                month_num_to_persian_name = "آذر"

            Case 10
                month_num_to_persian_name = "دی"

            Case 11
                month_num_to_persian_name = "بهمن"

            Case 12
                month_num_to_persian_name = "اسفند"
            Case Else
                month_num_to_persian_name = "نا معلوم"
        End Select

    End Function
    ''' <summary>
    ''' Spells a whole number in Persian words by splitting it into hundreds, tens and units digits.
    ''' It adds one word per nonzero digit, joins them with ' و ', and trims the leading joiner for
    ''' numbers under 100. Zero returns an empty string.
    ''' </summary>
    Public Function Three(ByVal Number As Integer) As String
        ' Byte array with indexes 0 to 3, of which only 1 (hundreds), 2 (tens) and 3 (units) are
        ' read. A four-digit number puts its first digit in T(0), which is ignored. Five or more
        ' digits index below zero and throw.
        Dim T(3) As Byte
        Dim i As Long, NumDigits As Long
        Dim temp As String
        ''//Make sure that value reurned is an empty string
        temp = ""

        ' Str prefixes a non-negative number with a space, which Trim removes, so NumDigits counts
        ' the digits alone, e.g. 45 gives 2.
        NumDigits = Len(Trim(Str(Number)))
        ' Zero has no word and returns empty text before any digit is read.
        If Number = 0 Then
            Three = ""
            Exit Function
        End If
        ' 100 returns the hundred word directly.
        If Number = 100 Then
            Three = "يكصد"
            Exit Function
        End If

        ''//Break down value intro a 3 digit equivalent
        ''//Load the array with a 3 digit equivalent
        ''//Hold the values back by 1, i.e, 23 becomes 023
        If NumDigits = 2 Then
            ' A new array starts zeroed. These lines keep the absent hundreds (and tens) digits at
            ' 0, so they select no word below.
            T(1) = 0
        End If
        If NumDigits = 1 Then
            T(1) = 0
            T(2) = 0
        End If


        ''//Step through array starting right to left
        For i = 1 To NumDigits
            ' Fills T from the right: i = 1 puts the last digit in T(3). For 345, T(3)=5, T(2)=4
            ' and T(1)=3. For 23, T(3)=3, T(2)=2 and T(1) stays 0. Each digit character is
            ' converted to Byte on assignment.
            T(3 - i + 1) = Mid(Trim(Str(Number)), NumDigits - i + 1, 1)
        Next i
        ''//From here on that all happens is that digits are multiplied
        ''//By factors of 10 and each tehn compared as a condition.


        Select Case T(1)
            Case 1
                temp = "يكصد"
            Case 2
                temp = "دويست"
            Case 3
                temp = "سيصد"
            Case 4
                temp = "چهارصد"
            Case 5
                temp = "پانصد"
            Case 6
                temp = "ششصد"
            Case 7
                temp = "هفتصد"
            Case 8
                temp = "هشتصد"
            Case 9
                temp = "نهصد"
        End Select
        ' Every tens word carries a leading ' و ', even with no hundreds word. For 23, temp
        ' becomes ' و ' plus the word for twenty. After the units step, the first three characters
        ' are trimmed away. When T(2) is 1, T(3) picks the word for 10–19 instead.
        Select Case T(2)
            Case 1
                ''//In thousands, an exception is made for the group to read 11 - 12 - 13 ....19
                Select Case T(3)
                    Case 0
                        temp = temp & " و ده"
                    Case 1
                        temp = temp & " و يازده"
                    Case 2
                        temp = temp & " و دوازده"
                    Case 3
                        temp = temp & " و سيزده"
                    Case 4
                        temp = temp & " و چهارده"
                    Case 5
                        temp = temp & " و پانزده"
                    Case 6
                        temp = temp & " و شانزده"
                    Case 7
                        temp = temp & " و هفده"
                    Case 8
                        temp = temp & " و هجده"
                    Case 9
                        temp = temp & " و نوزده"
                End Select
            Case 2
                temp = temp & " و بيست"
            Case 3
                temp = temp & " و سي"
            Case 4
                temp = temp & " و چهل"
            Case 5
                temp = temp & " و پنجاه"
            Case 6
                temp = temp & " و شصت"
            Case 7
                temp = temp & " و هفتاد"
            Case 8
                temp = temp & " و هشتاد"
            Case 9
                temp = temp & " و نود"
        End Select
        ''//Except for when T(2) = 1

        If T(2) <> 1 Then
            ' T(3) = 0 adds nothing, so 340 ends with the word for forty, and 300 gives the
            ' hundreds word alone.
            Select Case T(3)
                Case 1
                    temp = temp & " و يك"
                Case 2
                    temp = temp & " و دو"

                Case 3
                    temp = temp & " و سه"
                Case 4
                    temp = temp & " و چهار"
                Case 5
                    temp = temp & " و پنج"
                Case 6
                    temp = temp & " و شش"
                Case 7
                    temp = temp & " و هفت"
                Case 8
                    temp = temp & " و هشت"
                Case 9

                    temp = temp & " و نه"

            End Select
        End If
        ''//This next part of code trims off the unfortunate leading " and " in all of the
        ''//Thousands, and is specifically for values in the group 1 - 9. For Values in the
        ''//Group 10 - 99 the code trims the and as it reads T(2).
        temp = IIf(NumDigits < 3, Right(temp, Len(temp) - 3), temp)

        ''//Finally the Code returns the temporary string of our function.
        Three = temp
    End Function

    ''' <summary>
    ''' Writes today's weekday name into day_name.Text and today's Persian date as year/mm/dd into
    ''' today_date.Text. The returned string is always empty, so callers read the controls instead.
    ''' The date text has the fixed positions that date2text reads.
    ''' </summary>
    Function datee(ByVal day_name As Control, ByVal today_date As Control) As String

        Dim S As String
        Dim x, y As Integer
        Dim r As String
        Dim yy As Integer

        ' PersianCalendar converts the Gregorian Date.Today into Persian year, month and day, and
        ' each part is read in its own call.
        Dim pc As New System.Globalization.PersianCalendar

        x = pc.GetDayOfMonth(Date.Today())
        y = pc.GetMonth(Date.Today())
        yy = pc.GetYear(Date.Today())
        Dim month_str As String

        ' GetDayOfWeek returns the same DayOfWeek as the Gregorian date. The seven cases cover
        ' every value, so day_name is always set.
        Select Case pc.GetDayOfWeek(Date.Today)
            Case DayOfWeek.Sunday
                '0
                S = "یکشنبه"
                day_name.Text = S

            Case DayOfWeek.Monday
                '1
                S = "دوشنبه"
                day_name.Text = S
            Case DayOfWeek.Tuesday
                S = "سه شنبه"
                '2
                day_name.Text = S
            Case DayOfWeek.Wednesday
                S = "چهار شنبه"
                '3
                day_name.Text = S
            Case DayOfWeek.Thursday
                S = "پنجشنبه"
                '4
                day_name.Text = S
            Case DayOfWeek.Friday
                S = "جمعه"
                '5
                day_name.Text = S
            Case DayOfWeek.Saturday
                S = "شنبه"
                '6
                day_name.Text = S
        End Select


        month_str = ""
        r = ""
        ' Months 1–9 get a leading zero, e.g. 5 becomes '05'. Months 10–12 are converted to text
        ' as they are.
        If y < 10 Then

            month_str = "0" + y.ToString
        Else
            month_str = y
        End If
        ' The day is padded the same way, e.g. 9 becomes '09', which keeps the day in the last two
        ' characters.
        If x < 10 Then
            r = "0" + x.ToString

        Else

            r = x
        End If
        ' For year 1402, month 5 and day 9 this writes '1402/05/09'.
        today_date.Text = yy.ToString + "/" + month_str + "/" + r

        Return ""
    End Function
    ''' <summary>
    ''' Writes today's Persian date in parts: the weekday name to day_name, the year to yearr, the
    ''' month name to month_persia, and the unpadded day number to day_adad. It returns an empty
    ''' string.
    ''' </summary>
    Function datee_sidebar(ByVal day_adad As Control, ByVal day_name As Control, ByVal yearr As Control, ByVal month_persia As Control) As String

        Dim S As String
        Dim x, y As Integer
        Dim t As String
        Dim yy As Integer

        Dim pc As New System.Globalization.PersianCalendar

        x = pc.GetDayOfMonth(Date.Today())
        y = pc.GetMonth(Date.Today())
        yy = pc.GetYear(Date.Today())
        Dim month_str As String

        ' Same weekday mapping as datee, and all seven values set day_name.
        Select Case pc.GetDayOfWeek(Date.Today)
            Case DayOfWeek.Sunday
                '0
                S = "یکشنبه"
                day_name.Text = S

            Case DayOfWeek.Monday
                '1
                S = "دوشنبه"
                day_name.Text = S
            Case DayOfWeek.Tuesday
                S = "سه شنبه"
                '2
                day_name.Text = S
            Case DayOfWeek.Wednesday
                S = "چهار شنبه"
                '3
                day_name.Text = S
            Case DayOfWeek.Thursday
                S = "پنجشنبه"
                '4
                day_name.Text = S
            Case DayOfWeek.Friday
                S = "جمعه"
                '5
                day_name.Text = S
            Case DayOfWeek.Saturday
                S = "شنبه"
                '6
                day_name.Text = S
        End Select


        month_str = ""


        ' The month is padded to two characters so that it matches the keys of the lookup below.
        ' PersianCalendar months run from 1 to 12, so one key always matches.
        If y < 10 Then

            month_str = "0" + y.ToString
        Else
            month_str = y
        End If

        ' Replaces the padded number with the month's name, so month_persia shows the name rather
        ' than the number.
        Select Case month_str
            Case "01"
                month_str = "فروردین"
            Case "02"
                month_str = "اردیبهشت"
            Case "03"
                month_str = "خرداد"
            Case "04"
                month_str = "تیر"
            Case "05"
                month_str = "مرداد"
            Case "06"
                month_str = "شهریور"
            Case "07"
                month_str = "مهر"
            Case "08"
                month_str = "آبان"
            Case "09"
                month_str = "آذر"
            Case "10"
                month_str = "دی"
            Case "11"
                month_str = "بهمن"
            Case "12"
                month_str = "اسفند"
        End Select


        t = ""
        If x < 10 Then
            t = "0" + x.ToString

        Else

            t = x
        End If
        ' The year is written as its number text, e.g. 1402.
        yearr.Text = yy.ToString

        month_persia.Text = month_str

        ' The day is written without padding, e.g. 9 rather than '09'.
        day_adad.Text = x.ToString

        Return ""
    End Function
    ''' <summary>
    ''' Returns today's weekday name, a hyphen, and the Persian date as year/mm/dd.
    ''' </summary>
    Function datee_simple() As String

        Dim S As String
        Dim x, y As Integer
        Dim yy As Integer
        Dim r, yyy As String

        Dim pc As New System.Globalization.PersianCalendar
        ' If any calendar read throws, the exception is discarded and x, y and yy keep 0. These
        ' later format as year '0', month '00' and day '00'.
        Try


            x = pc.GetDayOfMonth(Date.Today())
            y = pc.GetMonth(Date.Today())
            yy = pc.GetYear(Date.Today())

        Catch ex As Exception

        End Try


        ' Starts empty, but every DayOfWeek value has a case, so it is always replaced.
        S = ""
        Select Case pc.GetDayOfWeek(Date.Today)
            Case DayOfWeek.Sunday
                '0
                S = "یکشنبه"


            Case DayOfWeek.Monday
                '1
                S = "دوشنبه"

            Case DayOfWeek.Tuesday
                S = "سه شنبه"
                '2

            Case DayOfWeek.Wednesday
                S = "چهار شنبه"
                '3

            Case DayOfWeek.Thursday
                S = "پنجشنبه"
                '4

            Case DayOfWeek.Friday
                S = "جمعه"
                '5

            Case DayOfWeek.Saturday
                S = "شنبه"
                '6

        End Select


        Dim month_str As String = ""
        r = ""
        ' Months and days below 10 get a leading zero, as in datee.
        If y < 10 Then

            month_str = "0" + y.ToString
        Else
            month_str = y
        End If
        If x < 10 Then
            r = "0" + x.ToString

        Else

            r = x
        End If
        ' For day 9 of month 5 of 1402 this gives the weekday name, '-', then '1402/05/09'.
        ' Because the weekday comes first, this string is not in the form date2text reads.
        yyy = (S.ToString() + "-" + yy.ToString + "/" + month_str.ToString + "/" + r.ToString)
        Return yyy
    End Function
    ''' <summary>
    ''' Returns today's Persian date as year, month and day joined by '/', with no weekday.
    ''' </summary>
    Function datee_simple_today() As String
        Dim x, y As Integer
        Dim yy As Integer
        Dim r As String

        Dim pc As New System.Globalization.PersianCalendar
        ' As in datee_simple, a failed read is discarded and leaves the parts at 0.
        Try
            x = pc.GetDayOfMonth(Date.Today())
            y = pc.GetMonth(Date.Today())
            yy = pc.GetYear(Date.Today())

        Catch ex As Exception

        End Try


        Dim month_str As String = ""
        r = ""
        ' The month and day text come from public_objects.major.zero_adder, and only the year is
        ' converted to text here.
        month_str = public_objects.major.zero_adder(y)

        r = public_objects.major.zero_adder(x)


        Return yy.ToString + "/" + month_str.ToString + "/" + r.ToString
    End Function
End Class
