Option Strict Off
Option Explicit On

Public Class SigDig
	'
	'Function takes a number and gives back the SigDiged number (sigDiged number as a string,
	'and the number of significant digits that can be displayed out after the decimal point with the
	' format functions.
	'
	'Use
	'Dim pval as string = sdf.SDF(Number, Significant Digits)
	'
	Public Function SDF(ByVal val As String, ByVal dig As Integer) As Object
        Dim s() As String
        Dim i As Integer
        Dim c As Integer

        Dim cval As String
        cval = val
        For i = 0 To 1
            cval = CStr(sigdig(CDbl(cval), dig))
        Next

        s = cval.Split("."c)
        If UBound(s) > 0 Then
            For i = 0 To Len(s(1)) - 1
                c = c + 1
            Next i
        Else
            If (Len(s(0)) < dig) Then
                For i = Len(s(0)) To dig
                    c = c + 1
                Next i
            End If
        End If

        ' Grouping follows the system setting. Fractions have no leading zero, so 0.5 shows as
        ' ".5".
        SDF = FormatNumber(cval, c, TriState.False, TriState.False, TriState.UseDefault)
    End Function

	'
	' Function takes a number (typically a variable) and sigdigs 2.47256 to 2.5
	' in case of 2 significant digits.
	'Use
	'Dim PNUM as double = sdf.sigdig(Number, Significant Digits)
	'
    Public Function sigdig(ByVal val As Double, ByVal dig As Integer) As Object
        ' Any runtime error in this routine is ignored and execution continues with the next
        ' statement, so a bad index or conversion does not stop the result from being built.
        On Error Resume Next
        'val = number, dig = Significant dig.
        ' locate decimal point
        '
        Dim k As Integer
        Dim tens, rem_digit, Ldec As Integer
        Dim tempN As Double
        Dim dpFlag As Boolean
        Dim stemp, sval As String
        Dim ival As Integer
        Dim digits() As Integer
        ReDim digits(100)
        dpFlag = True 'set flag
        '
        ' Find decmal point
        '
        sval = Str(CDec(val))
        ival = Len(sval)
        Ldec = 9999 '
        For k = 0 To ival - 1
            If dpFlag Then
                ' Ldec becomes the digits index of the first fractional digit. For " 2.47" the
                ' digits are 0,2,4,7 and Ldec is 2.
                If Mid(sval, k + 2, 1) = "." Then
                    Ldec = k + 1
                    dpFlag = False
                Else
                    digits(k + 1) = Mid(sval, k + 2, 1)
                End If
            Else
                digits(k) = Mid(sval, k + 2, 1)
            End If
        Next k
        '
        ' take these and convert them into sigfigged numbers!
        'First find tens digit
        '
        For k = 1 To ival - 1 'Loop through numbers starting with tens place to 
            'digit assigned.
            If digits(k) <> 0 Then 'Look for first significant number if it isn't zero
                'assign tens digit and exit loop
                tens = k
                Exit For
            End If
        Next k
        If Ldec = 9999 Then 'Set Ldec to end of string if there is no decimal
            Ldec = ival
        End If
        'assign tie digit
        If val < 1 Or val > -1 Then
            rem_digit = tens + dig - 1
        Else
            rem_digit = tens + dig
        End If

        '
        ' Create a decimal, so that we can figure out what to do
        ' with the remaining digits.
        '
        stemp = "0."
        ' The dropped digits are collected as "0.xyz" so a single comparison with 0.5 decides the
        ' rounding.
        For k = rem_digit + 1 To ival - 1
            stemp = stemp & Trim(Str(digits(k)))
            digits(k) = 0
        Next
        ' Val reads the point whatever the machine's culture.
        tempN = Conversion.Val(stemp)
        '
        '   If the remainder is > 0.5, then we should round up
        '   and carry over!
        '
        If tempN > 0.5 Then
            digits(rem_digit) = digits(rem_digit) + 1
            For k = rem_digit To 0 Step -1
                If digits(k) > 9 Then
                    digits(k) = 0
                    digits(k - 1) = digits(k - 1) + 1
                Else
                    Exit For
                End If
            Next
            '
            ' If 0.5, then we need to get a little fancy. Round up, if
            '  odd, and down if even.
            '
        ElseIf tempN = 0.5 Then
            If Not EvenOdd(digits(rem_digit)) Then
                digits(rem_digit) = digits(rem_digit) + 1
                For k = rem_digit To 0 Step -1
                    If digits(k) > 9 Then
                        digits(k) = 0
                        digits(k - 1) = digits(k - 1) + 1
                    Else
                        Exit For
                    End If
                Next
            End If
        End If
        stemp = ""
        For k = 0 To rem_digit
            ' The point goes in front of digits(Ldec). Worked case: 2.47 with 2 digits gives
            ' "02.5".
            If k = Ldec Then
                stemp = stemp & "." & digits(k)
            Else
                stemp = stemp & digits(k)
            End If
        Next
        '
        ' check if where the decimal point goes, is larger than
        ' where the remainder goes, tens, etc. like 2340 as
        ' opposed to 2.34.
        '
        If Ldec > rem_digit Then
            ' This appends Ldec-rem_digit-1 zeros to keep the integer size. For 2340 with 2
            ' digits, "023" becomes "02300".
            For k = 0 To Ldec - rem_digit - 2
                stemp = stemp & "0"
            Next k
            If val < 0 Then
                sigdig = "-" & stemp
                Exit Function
            Else
                sigdig = stemp
                Exit Function
            End If
        Else
            If val < 0 Then
                sigdig = "-" & stemp
            Else
                sigdig = stemp
            End If
        End If
    End Function

    Public Function EvenOdd(ByVal val As Integer) As Boolean

        Dim devide As Integer
        Dim res As Double = val / 2
        ' CInt rounds halves to even, so an odd val leaves a fraction, such as 1.5 against 2.
        devide = CInt(res)
        If devide = res Then
            EvenOdd = True
        Else
            EvenOdd = False
        End If
    End Function

End Class
