''' <summary>
''' Spells a non-negative Decimal amount in Polish words as złote and grosze; Convert passes the
''' Dollar currency type to the nested Dollout. Dollout walks the whole-number digits left to right
''' in groups of three. It takes hundred words straight from the H fields, teen and tens words from
''' spTwonum, and unit words from spSingle, then appends the billion, million or thousand word when
''' a group closes. The grosze are the first two decimal places, spelled by a recursive Dollout call
''' whose złote word is swapped for the grosze word.
''' </summary>
Public Class CurrencySpell
    Private Shared Zero As String = "Zero"
    Private Shared One As String = "Jeden"
    Private Shared Two As String = "Dwa"
    Private Shared Three As String = "Trzy"
    Private Shared Four As String = "Cztery"
    Private Shared Five As String = "Pięć"
    Private Shared Six As String = "Sześć"
    Private Shared Seven As String = "Siedem"
    Private Shared Eight As String = "Osiem"
    Private Shared Nine As String = "Dziewięć"
    Private Shared Ten As String = "Dziesięć"
    Private Shared Eleven As String = "Jedenaście"
    Private Shared Twelve As String = "Dwanaście"
    Private Shared Thirteen As String = "Trzynaście"
    Private Shared Fourteen As String = "Czternaście"
    Private Shared Fifteen As String = "Piętnaście"
    Private Shared Sixteen As String = "Szesnaście"
    Private Shared Seventeen As String = "Siedemnaście"
    Private Shared Eighteen As String = "Osiemnaście"
    Private Shared Nineteen As String = "Dziewiętnaście"
    Private Shared Twenty As String = "Dwadzieścia"
    Private Shared Thirty As String = "Trzydzieści"
    Private Shared Forty As String = "Czterdzieści"
    Private Shared Fifty As String = "Pięćdziesiąt"
    Private Shared Sixty As String = "Sześćdziesiąt"
    Private Shared Seventy As String = "Siedemdziesiąt"
    Private Shared Eighty As String = "Osiemdziesiąt"
    Private Shared Ninety As String = "Dziewięćdziesiąt"
    ''' <summary>
    ''' Each hundred has its own word, so Dollout picks one directly from the hundreds digit rather
    ''' than combining a unit word with a hundred word.
    ''' </summary>
    Private Shared H1Hundred As String = "Sto"
    Private Shared H2Hundred As String = "dwieście"
    Private Shared H3Hundred As String = "trzysta"
    Private Shared H4Hundred As String = "czterysta"
    Private Shared H5Hundred As String = "pięćset"
    Private Shared H6Hundred As String = "sześćset"
    Private Shared H7Hundred As String = "siedemset"
    Private Shared H8Hundred As String = "osiemset"
    Private Shared H9Hundred As String = "dziewięćset"
    ''' <summary>
    ''' The thousand word has three forms, and Dollout picks one from the last two digits of the
    ''' thousands group and whether it is one.
    ''' </summary>
    Private Shared Thousand As String = "Tysiąc"
    Private Shared T234Thousand As String = "Tysiące"
    Private Shared T56789Thousand As String = "Tysięcy"
    ''' <summary>
    ''' Billion and Million have one form each. Dollout appends them after the last digit of their
    ''' group, and only while hasDot is "Y".
    ''' </summary>
    Private Shared Billion As String = "Miliard"
    Private Shared Million As String = "Milion"
    ''' <summary>
    ''' and1 joins the złote words to the grosze words. Cents ends the grosze part in place of
    ''' Dollars, which Dollout appends once, after the final whole-number digit.
    ''' </summary>
    Private Shared and1 As String = "i"
    Private Shared Cents As String = "groszy"
    Private Shared Dollars As String = "Złotych"

    Private Class Dollar
        ''' <summary>
        ''' Maps one digit character to its unit word. "0", and any string that is not a single
        ''' digit 1 to 9, gives a lone space, which Dollout's trim steps absorb.
        ''' </summary>
        Private Shared Function spSingle(ByVal Digit As String) As String
            Dim mNum As String
            mNum = " "
            Select Case Digit
                Case "0"
                Case "1"
                    mNum = One
                Case "2"
                    mNum = Two
                Case "3"
                    mNum = Three
                Case "4"
                    mNum = Four
                Case "5"
                    mNum = Five
                Case "6"
                    mNum = Six
                Case "7"
                    mNum = Seven
                Case "8"
                    mNum = Eight
                Case "9"
                    mNum = Nine
            End Select
            spSingle = mNum
        End Function

        ''' <summary>
        ''' Expects the tens and units digits as two characters. A leading "1" selects a teen word
        ''' from the whole pair, a leading 2 to 9 gives only the tens word because Dollout speaks
        ''' the units separately, and a leading "0" gives a space.
        ''' </summary>
        Private Shared Function spTwonum(ByVal Digit As String) As String
            Dim mNum As String
            mNum = " "

            Select Case Digit.Substring(0, 1)
                Case "0"

                Case "1"

                    Select Case Digit
                        Case "10"
                            mNum = Ten
                        Case "11"
                            mNum = Eleven
                        Case "12"
                            mNum = Twelve
                        Case "13"
                            mNum = Thirteen
                        Case "14"
                            mNum = Fourteen
                        Case "15"
                            mNum = Fifteen
                        Case "16"
                            mNum = Sixteen
                        Case "17"
                            mNum = Seventeen
                        Case "18"
                            mNum = Eighteen
                        Case "19"
                            mNum = Nineteen
                    End Select
                Case "2"
                    mNum = Twenty
                Case "3"
                    mNum = Thirty
                Case "4"
                    mNum = Forty
                Case "5"
                    mNum = Fifty
                Case "6"
                    mNum = Sixty
                Case "7"
                    mNum = Seventy
                Case "8"
                    mNum = Eighty
                Case "9"
                    mNum = Ninety
            End Select

            spTwonum = mNum

        End Function

        ''' <summary>
        ''' Builds the phrase in Result by appending words. After each digit the text is trimmed and
        ''' one space is added, so the 255 leading spaces and the blank words for zero digits
        ''' collapse to single spaces.
        ''' </summary>
        Friend Shared Function Dollout(ByVal mMoney As Decimal) As String
            Dim mNum As String
            Dim mStr As String
            Dim TempStr As String
            Dim hasDot As String
            Dim TempNum As Integer
            Dim LastNum As Integer
            Dim GroupNum As Integer
            Dim CurrPos As Integer
            Dim Time2 As String
            Dim Result As String = Space(255)

            hasDot = " "
            mStr = " "

            ' GroupNum is the whole-number digit count. LastNum counts the digits not yet spoken
            ' and reaches 0 when the amount is done.
            GroupNum = Math.Floor(mMoney).ToString.Trim.Length
            TempStr = Math.Floor(mMoney).ToString.Trim

            LastNum = GroupNum

            ' Keeps whole grosze only, so further decimals are dropped: 12.349 gives "34".
            mStr = Math.Floor((mMoney - Math.Floor(mMoney)) * 100).ToString.Trim

            ' Each pass speaks one group. The first group has GroupNum Mod 3 digits, or 3 when
            ' that is 0. Every later pass therefore starts with LastNum a multiple of 3.
            Do While (LastNum > 0)
                ' Only a whole part of exactly 0 reaches this. Its units digit then adds just a
                ' blank, which gives "Zero Złotych".
                If GroupNum = 1 Then
                    If TempStr = "0" Then
                        Result = Result + Zero
                    End If
                End If
                If LastNum Mod 3 = 0 Then
                    TempNum = 3
                End If
                ' hasDot marks a group that is not all zeros, so its scale word can be dropped.
                ' For 1000000 the group "000" gives "N", and no thousand word follows "Jeden
                ' Milion". The three-character read stays in range because the first pass starts
                ' at 0 with at least three digits, and later passes start at a group boundary.
                If GroupNum > 2 Then
                    If TempStr.Substring(GroupNum - LastNum + 1 - 1, 3) <> "000" Then
                        hasDot = "Y"
                    Else
                        hasDot = "N"
                    End If
                End If

                ' The leading group holds the first digit, which is non-zero unless the amount is
                ' 0, so it always counts as present.
                If LastNum Mod 3 = 1 Then
                    TempNum = 1
                    hasDot = "Y"
                End If

                If LastNum Mod 3 = 2 Then
                    TempNum = 2
                    hasDot = "Y"
                End If


                ' Speaks one digit per pass. CurrPos is the 1-based position of that digit in
                ' TempStr.
                Do While TempNum > 0
                    mNum = Space(10)
                    LastNum = LastNum - 1

                    CurrPos = GroupNum - LastNum

                    Select Case TempNum
                        Case 3
                            Time2 = TempStr.Substring(CurrPos - 1, 1)
                            mNum = spSingle(Time2)

                            If TempStr.Substring(CurrPos - 1, 1) <> "0" Then
                                Select Case TempStr.Substring(CurrPos - 1, 1)
                                    Case "1"
                                        Result = Result + H1Hundred
                                    Case "2"
                                        Result = Result + H2Hundred
                                    Case "3"
                                        Result = Result + H3Hundred
                                    Case "4"
                                        Result = Result + H4Hundred
                                    Case "5"
                                        Result = Result + H5Hundred
                                    Case "6"
                                        Result = Result + H6Hundred
                                    Case "7"
                                        Result = Result + H7Hundred
                                    Case "8"
                                        Result = Result + H8Hundred
                                    Case "9"
                                        Result = Result + H9Hundred
                                End Select
                            End If
                            Result = Result.Trim + " "
                        ' Both digits go to spTwonum, so a 1 in the tens place produces the whole
                        ' teen, as "12" gives Dwanaście.
                        Case 2
                            Time2 = TempStr.Substring(CurrPos - 1, 2)
                            mNum = spTwonum(Time2)
                            Result = Result + mNum
                            Result = Result.Trim + " "

                        Case 1
                            Dim notTeen As Boolean
                            ' OrElse keeps the first digit from reading position -1. A units digit
                            ' after a "1" is skipped because the teen word already covers it, so
                            ' 12 spells "Dwanaście Złotych".
                            If (CurrPos = 1 OrElse TempStr.Substring(CurrPos - 1 - 1, 1) = "1") Then
                                notTeen = False
                            Else
                                notTeen = True
                            End If
                            If notTeen Or CurrPos = 1 Then
                                Time2 = TempStr.Substring(CurrPos - 1, 1)
                                mNum = spSingle(Time2)
                                Result = Result + mNum
                                Result = Result.Trim + " "
                            End If
                    End Select
                    ' LastNum passes 9, 6 and 3 exactly once, right after the last digit of the
                    ' billions, millions and thousands groups, so each scale word is added at most
                    ' once.
                    If LastNum = 9 Then
                        If hasDot = "Y" Then
                            Result = Result + Billion + " "
                        End If
                    End If
                    If LastNum = 6 Then
                        If hasDot = "Y" Then
                            Result = Result + Million + " "
                        End If
                    End If
                    ' The form comes from the group's last digit: 1 gives Tysiąc, 2 to 4 give
                    ' Tysiące, and 0 or 5 to 9 give Tysięcy; a group ending in 11 to 14, or above one
                    ' and ending in 1, takes Tysięcy too. For example, 5000 gives "Pięć Tysięcy
                    ' Złotych" and 21000 "Dwadzieścia Jeden Tysięcy Złotych".
                    If LastNum = 3 Then
                        If hasDot = "Y" Then
                            ' The last three characters up to the current digit form the thousands
                            ' group. For 2500 this gives 2, the digit "2" selects Tysiące, and the
                            ' result is "Dwa Tysiące pięćset Złotych".
                            Dim ThousandGroup As Integer = CInt(Right(TempStr.Substring(0, CurrPos), 3))
                            Select Case If((ThousandGroup Mod 100) \ 10 = 1 Or (ThousandGroup > 1 And ThousandGroup Mod 10 = 1), "0", TempStr.Substring(CurrPos - 1, 1))
                                Case "0"
                                    Result = Result + T56789Thousand + " "
                                Case "1"
                                    Result = Result + Thousand + " "
                                Case "2"
                                    Result = Result + T234Thousand + " "
                                Case "3"
                                    Result = Result + T234Thousand + " "
                                Case "4"
                                    Result = Result + T234Thousand + " "
                                Case "5"
                                    Result = Result + T56789Thousand + " "
                                Case "6"
                                    Result = Result + T56789Thousand + " "
                                Case "7"
                                    Result = Result + T56789Thousand + " "
                                Case "8"
                                    Result = Result + T56789Thousand + " "
                                Case "9"
                                    Result = Result + T56789Thousand + " "

                            End Select

                        End If
                    End If


                    ' LastNum reaches 0 only after the final digit, so the złote word comes once,
                    ' after every scale word.
                    If LastNum = 0 Then
                        Result = Result + Dollars
                    End If

                    TempNum = TempNum - 1
                Loop
            Loop


            ' For 12.34, mStr is "34" and the result is "Dwanaście Złotych i Trzydzieści Cztery
            ' groszy". The recursive call gets a whole number, so its own mStr is "0" and it does
            ' not recurse again. Replace removes the złote word from its text before Cents is
            ' added.
            If mStr = "0" Then
                Result = Result.Trim
            Else
                Result = Result.Trim + " " + and1 + " " + Dollout(mStr).Trim.Replace(Dollars, "") + Cents
            End If
            Dollout = Result
        End Function
    End Class

    ''' <summary>
    ''' Selects the spelling routine in Convert.
    ''' </summary>
    Public Enum CurrencyType
        Dollar
        RMB
    End Enum

    ''' <summary>
    ''' The Dollar type routes to Dollout. Any other type leaves the one-space default as the
    ''' result.
    ''' </summary>
    Public Shared Function Convert(ByVal Money As Decimal, ByVal mType As CurrencyType) As String
        Dim mStr As String
        mStr = " "
        Select Case mType
            Case CurrencyType.Dollar
                mStr = Dollar.Dollout(Money)
            Case CurrencyType.RMB
        End Select
        Convert = mStr
    End Function
End Class
