Partial Module Calculator

    ''' <summary>
    ''' Returns True with the value in totales, or False after showing a message box. The text is
    ''' split into operands (eleme) and the operator following each one (signos), and bracket
    ''' contents are evaluated recursively. Powers are applied first, then products, quotients and
    ''' functions, and finally sums.
    ''' </summary>
    Public Function Evaluate(ByVal expresion As String, ByRef totales As Double, ByVal nivel As Short, ByVal contexto As Object, ByVal estado As Object, ByVal valorX As Double) As Boolean

        Dim hsy As Boolean
        Dim eleme() As Double, signos() As String
        Dim x As Double
        Dim i As Short, j As Short, continua As Boolean, color As Integer
        Dim operando As Boolean, menossalto As Boolean
        Dim char1 As String
        Dim op As String
        Dim paren2 As Byte, funcion As String
        Dim alternar As Boolean
        Dim apos As Byte
        Dim c As Byte
        Dim calcu As Double
        Dim resu As Double

        ' Any runtime error, such as CDbl on bad text or a Byte or Short counter overflowing,
        ' jumps to tipoError and makes the function return False.
        On Error GoTo tipoError

        ' Both a Nothing expression and one with no X in any case are rejected before anything is
        ' evaluated. Only the outer call (nivel 0) is checked: a bracket is evaluated after every X
        ' has been replaced by its value, so its text holds no X.
        If Not IsNothing(expresion) Then
            If nivel = 0 And expresion.ToUpper.LastIndexOfAny(CType("X", Char())) = -1 Then
                MsgBox("Se requiere una variable 'x' para crear una función.", MsgBoxStyle.Critical, Nothing)
                Return False
            End If
        Else
            MsgBox("No se ha especificado el contenido de la función.", MsgBoxStyle.Critical, Nothing)
            Return False
        End If

        ' Every X is replaced by the text of valorX, so the scanner below only ever sees numbers,
        ' signs and brackets. The value is written in plain digits with a "." decimal point, never
        ' in exponent form, and in brackets, so that "2X" is a product and "X^2" squares a negative
        ' x as a whole.
        expresion = expresion.ToUpper.Replace("X", "(" & valorX.ToString("0.###############", Globalization.CultureInfo.InvariantCulture) & ")")

        Dim j2 As Short, res As String, l As Short, find2 As String
        find2 = LCase(Trim(expresion))
        l = Len(find2)
        res = vbNullString
        ' When a character matches one of these cases, it is uppercased and the next two
        ' characters are skipped (one after an x). This reduces a three-letter name to a single
        ' letter in res. The text is lower-cased before and after this pass, because these cases
        ' and the scanner below match lower-case letters.
        For j2 = 1 To l
            Dim c2 As String
            c2 = Mid(find2, j2, 1)
            Select Case c2
                Case "s", "ó"
                    c2 = UCase(c2)
                    j2 = j2 + 2
                Case "c", "é"
                    c2 = UCase(c2)
                    j2 = j2 + 2
                Case "t", "ú"
                    c2 = UCase(c2)
                    j2 = j2 + 2
                Case "X", "x"
                    c2 = UCase(c2)
                    j2 = j2 + 1
            End Select
            res = res + c2
        Next j2
        find2 = LCase(Trim(res))
        l = Len(find2)

        ' continua marks a bracket value waiting in x to be stored. alternar is a pending unary
        ' minus. hsy records that the current number already has a decimal point. op accumulates
        ' the digits of the current number.
        Evaluate = False
        j = 0
        i = 0
        op = vbNullString
        totales = 0
        alternar = False
        continua = False
        hsy = False
        operando = True

        ' An expression that trims to nothing is rejected before scanning.
        If l = 0 Then
            MsgBox("No se ha ingresado ninguna expresión.", MsgBoxStyle.Exclamation, "Error")
            Return False
        End If

        ' Each character either extends op, opens a bracket, or ends an operand and stores it
        ' together with the operator that follows it.
        For j = 1 To l
            char1 = Mid(find2, j, 1)
            Select Case char1
                Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "."
                    ' A second decimal point in the same number shows the message and returns
                    ' False. hsy is cleared only when the number is stored.
                    If char1 = "." Then
                        If hsy Then
                            MsgBox("No puede existir más de una 'x' en la función.", MsgBoxStyle.Exclamation, "Error")
                            Exit Function
                        End If
                        hsy = True
                    End If
                    op = op + char1
                    ' A digit right after a closed bracket, as in "(2)3", stores the bracket value
                    ' with an implied "*". The digit stays in op as the next operand.
                    If continua Then
                        If operando Then
                            char1 = "*"
                            GoTo AgregaElemento
                        Else
                            MsgBox("No olvide ingresar el signo de la función.", MsgBoxStyle.Exclamation, "Error")
                            Exit Function
                        End If
                    End If

                Case "("
                    ' If AppSettings.wi returns False for the character before "(", an implied "*"
                    ' is stored first. menossalto then sends control back to AbreParentesis after
                    ' the store.
                    If j > 1 Then
                        If Not AppSettings.wi(Mid(find2, j - 1, 1)) Then
                            If operando Then
                                char1 = "*"
                                menossalto = True
                                GoTo AgregaElemento
                            Else
                                MsgBox("No se permite un signo no valido.", MsgBoxStyle.Exclamation, "Error")
                                Exit Function
                            End If
                        End If
                    End If

' apos counts opening brackets, starting at 1 for this one, and paren2 counts closing ones. The
' match is the first ")" where the two counts are equal. For example, in "(1+(2))" the outer
' bracket closes at the last character.
AbreParentesis:
                    apos = 1
                    paren2 = 0
                    For c = j + 1 To l
                        If Mid(find2, c, 1) = "(" Then apos = apos + 1
                        If Mid(find2, c, 1) = ")" Then paren2 = paren2 + 1
                        If (Mid(find2, c, 1) = ")") And (paren2 = apos) Then
                            funcion = Mid(find2, j + 1, (c - 1) - j)
                            ' The text between the brackets is evaluated by a recursive call with
                            ' the same valorX, and its value comes back in x. A failed inner call
                            ' makes this call return False as well.
                            If Not Evaluate(funcion, x, CShort(j + nivel), contexto, estado, valorX) Then Exit Function
                            continua = True
                            Exit For
                        End If
                    Next
                    If Not continua Then
                        MsgBox("No se ha cerrado satisfactoriamente un paréntesis. ", MsgBoxStyle.Exclamation, "Error")
                        Exit Function
                    End If
                    ' Scanning resumes after the matching ")". The Byte counter c means an
                    ' expression longer than 254 characters overflows and reaches tipoError.
                    j = c
                    menossalto = False

                ' Every matched ")" is skipped by the jump above, so any ")" that reaches this
                ' case has no opening bracket.
                Case ")"
                    MsgBox("Se encontró un paréntesis de cierre sin su apertura.", MsgBoxStyle.Exclamation, "Error")
                    Exit Function

                Case "*", "/", "+", "-", "^", "s", "ó", "t", "c", "X"
                    ' With no operand yet, "+" is ignored and each "-" toggles the pending sign,
                    ' so "--2" gives 2. Any other operator here is an error except s, t and c.
                    If (op = vbNullString) And Not continua Then
                        If (char1 = "-") Or (char1 = "+") Then
                            If char1 = "-" Then
                                alternar = Not alternar
                            End If
                            Continue For
                        End If
                        If Not (char1 = "s") And Not (char1 = "t") And Not (char1 = "c") Then
                            MsgBox("No se pueden emplear dos signos uno después del otro: '" + char1 + "'.", MsgBoxStyle.Exclamation, "Error")
                            Exit Function
                        End If
                    End If
                    ' An operator as the last character is rejected.
                    If j = l Then
                        MsgBox("No olvide agregar algo después del signo '" + char1 + "'.", MsgBoxStyle.Exclamation, "Error")
                        Exit Function
                    End If

' Each pass of the loop allocates one more slot in both arrays. They are 1-based, and slot 0 is
' never used.
AgregaElemento:
                    Do
                        i = i + 1
                        ReDim Preserve eleme(i)
                        ReDim Preserve signos(i)
                        ' When a pending minus precedes "^", a factor 1 is inserted first. Its
                        ' operator is "*", or copies a preceding "/" or "^". The pending sign is
                        ' then cleared, so the base is stored unsigned.
                        If Not (alternar And (char1 = "^")) Then Exit Do
                        eleme(i) = "1"
                        signos(i) = "*"
                        alternar = False
                        If i > 1 Then
                            Select Case signos(i - 1)
                                Case "/"
                                    signos(i) = "/"
                                Case "^"
                                    signos(i) = "^"
                            End Select
                        End If
                    Loop
                    ' A pending bracket value is stored, negated if a unary minus preceded it.
                    If continua Then
                        eleme(i) = x
                        If alternar Then eleme(i) = -eleme(i)
                        Randomize()
                        ' Rnd returns a value in [0, 1), so each colour channel ends up between 50
                        ' and 200.
                        color = RGB(CInt(Rnd() * 150 + 50), CInt(Rnd() * 150 + 50), CInt(Rnd() * 150 + 50))
                        continua = False
                    Else
                        ' A plain number is converted from op with Val, which reads "." as the
                        ' decimal point. An empty op, as before a function letter, gives 0.
                        eleme(i) = Val(op)
                        If alternar Then eleme(i) = -eleme(i)
                        op = vbNullString
                        hsy = False
                    End If
                    alternar = False
                    signos(i) = char1
                    ' This resumes bracket parsing for the "(" that triggered an implied "*".
                    If menossalto Then GoTo AbreParentesis

                ' Any other character, including letters left after normalisation, is rejected.
                Case Else
                    MsgBox("Carácter no válido en la función: '" + char1 + "'.", MsgBoxStyle.Exclamation, "Error")
                    Exit Function
            End Select
        Next

        ' The last operand gets its own slot with no operator after it. signos therefore always
        ' has one entry fewer than eleme.
        i = i + 1
        ReDim Preserve eleme(i)
        If continua Then
            eleme(i) = x
            If alternar Then eleme(i) = -eleme(i)
            Randomize()
            color = RGB(CInt(Rnd() * 150 + 50), CInt(Rnd() * 150 + 50), CInt(Rnd() * 150 + 50))
        ElseIf op <> vbNullString Then
            eleme(i) = Val(op)
            If alternar Then eleme(i) = -eleme(i)
        Else
            ' No trailing operand is left here. An expression of just "-" reaches the first
            ' message, and any other case reaches the second.
            If alternar Then
                MsgBox("No se ha ingresado correctamente la variable 'x'.", MsgBoxStyle.Exclamation, "Error")
                Exit Function
            End If
            MsgBox("No pueden existir dos signos juntos.", MsgBoxStyle.Exclamation, "Error")
            Exit Function
        End If

        ' From here on, i is the number of operators, so eleme(j + 1) is always the right-hand
        ' operand of signos(j).
        i = i - 1

        ' A chain of powers is folded left to right. For [2, 3, 2] with "^", "^", the list becomes
        ' [2, 8, 64], which is (2^3)^2.
        For j = 1 To i
            If signos(j) = "^" Then eleme(j + 1) = eleme(j) ^ eleme(j + 1)
        Next
        ' Copying backwards gives every slot in a power chain the final result. For example, [2,
        ' 8, 64] becomes [64, 64, 64].
        For j = i To 1 Step -1
            If signos(j) = "^" Then eleme(j) = eleme(j + 1)
        Next
        ' Products and quotients are folded left to right into the right-hand slot, so "2*3/4"
        ' leaves 1.5 in the last slot. Power slots just carry their value forward.
        For j = 1 To i
            Select Case signos(j)
                Case "^"
                    eleme(j + 1) = eleme(j)
                Case "*"
                    eleme(j + 1) = eleme(j) * eleme(j + 1)
                Case "/"
                    eleme(j + 1) = eleme(j) / eleme(j + 1)
                Case "s"
                    ' If no branch below matches the current flags and control text, resu keeps
                    ' its previous value (0 on the first use in a call).
                    Select Case CurrentFunction
                        Case "Seno"
                            If (UseDegrees = False) And (WindowsApplication4.MainForm.DefInstance.ccsin.Text = "sen") Then
                                If IsInverse = False Then
                                    resu = Math.Sin(eleme(j + 1))
                                Else
                                    ' This computes the arcsine as Atan(v / Sqrt(1 - v²)). For |v|
                                    ' > 1, the half power of a negative number gives NaN.
                                    resu = Math.Atan(eleme(j + 1) / ((-1 * eleme(j + 1) * eleme(j + 1) + 1) ^ 0.5))
                                End If
                            ElseIf (UseDegrees = True) And (WindowsApplication4.MainForm.DefInstance.ccsin.Text = "sen") Then
                                If IsInverse = False Then
                                    ' In degree mode, the argument is scaled by ElasticModulus /
                                    ' 180 before the sine is taken.
                                    calcu = eleme(j + 1) * ElasticModulus / 180
                                    resu = Math.Sin(calcu)
                                Else
                                    calcu = eleme(j + 1) * (ElasticModulus / 180)
                                    calcu = Math.Atan(eleme(j + 1) / ((-1 * eleme(j + 1) * eleme(j + 1) + 1) ^ 0.5))
                                    resu = calcu * 180 / ElasticModulus
                                End If
                            End If
                        Case "Senh"
                            If (UseDegrees = False) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    ' The hyperbolic forms are built from Math.Exp and Math.Log,
                                    ' with sinh = (e^v - e^-v) / 2 and asinh = Log(v + Sqrt(v² +
                                    ' 1)). The degree branch gives the same values without any
                                    ' scaling.
                                    resu = (Math.Exp(eleme(j + 1)) - Math.Exp(-1 * eleme(j + 1))) / 2
                                Else
                                    resu = Math.Log(eleme(j + 1) + ((eleme(j + 1) * 1 * eleme(j + 1) + 1) ^ 0.5))
                                End If
                            ElseIf (UseDegrees = True) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    calcu = eleme(j + 1)
                                    resu = (Math.Exp(calcu) - Math.Exp(-calcu)) / 2
                                Else
                                    calcu = eleme(j + 1)
                                    resu = Math.Log(calcu + ((calcu * calcu + 1) ^ 0.5))
                                End If
                            End If
                    End Select
                    ' The function value goes into the slot of its argument. If an operator comes
                    ' before the function, "*" or "/" combines resu with eleme(j - 1), while "+"
                    ' or "-" leaves resu alone for the final sum.
                    Select Case j - 1
                        Case Is <= 0
                            eleme(j + 1) = resu
                        Case Is >= 1
                            Select Case signos(j - 1)
                                Case "*"
                                    eleme(j + 1) = eleme(j - 1) * resu
                                Case "/"
                                    eleme(j + 1) = eleme(j - 1) / resu
                                Case "+", "-"
                                    eleme(j + 1) = resu
                            End Select
                    End Select
                Case "c"
                    Select Case CurrentFunction
                        Case "Seno"
                            If (UseDegrees = False) And (WindowsApplication4.MainForm.DefInstance.cccos.Text = "cos") Then
                                If IsInverse = False Then
                                    resu = Math.Cos(eleme(j + 1))
                                Else
                                    resu = Math.Atan(-1 * eleme(j + 1) / ((-1 * eleme(j + 1) * eleme(j + 1) + 1) ^ 0.5)) + 1.5708
                                End If
                            ElseIf (UseDegrees = True) And (WindowsApplication4.MainForm.DefInstance.cccos.Text = "cos") Then
                                If IsInverse = False Then
                                    calcu = eleme(j + 1) * ElasticModulus / 180
                                    resu = Math.Cos(calcu)
                                Else
                                    calcu = eleme(j + 1) * 180 / ElasticModulus
                                    calcu = Math.Atan(-1 * eleme(j + 1) / ((-1 * eleme(j + 1) * eleme(j + 1) + 1) ^ 0.5)) + 1.5708
                                    resu = calcu * 180 / ElasticModulus
                                End If
                            End If
                        Case "Senh"
                            If (UseDegrees = False) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    resu = (Math.Exp(eleme(j + 1)) + Math.Exp(-1 * eleme(j + 1))) / 2
                                Else
                                    ' acosh = Log(v + Sqrt(v² - 1)). For v < 1 the half power
                                    ' gives NaN.
                                    resu = Math.Log(eleme(j + 1) + ((eleme(j + 1) * 1 * eleme(j + 1) - 1) ^ 0.5))
                                End If
                            ElseIf (UseDegrees = True) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    calcu = eleme(j + 1)
                                    resu = (Math.Exp(calcu) + Math.Exp(-calcu)) / 2
                                Else
                                    calcu = eleme(j + 1)
                                    resu = Math.Log(calcu + ((calcu * calcu - 1) ^ 0.5))
                                End If
                            End If
                    End Select
                    Select Case j - 1
                        Case Is <= 0
                            eleme(j + 1) = resu
                        Case Is >= 1
                            Select Case signos(j - 1)
                                Case "*"
                                    eleme(j + 1) = eleme(j - 1) * resu
                                Case "/"
                                    eleme(j + 1) = eleme(j - 1) / resu
                                Case "+", "-"
                                    eleme(j + 1) = resu
                            End Select
                    End Select
                Case "t"
                    Select Case CurrentFunction
                        Case "Seno"
                            If (UseDegrees = False) And (WindowsApplication4.MainForm.DefInstance.cccos.Text = "cos") Then
                                If IsInverse = False Then
                                    resu = Math.Tan(eleme(j + 1))
                                Else
                                    resu = Math.Atan(eleme(j + 1))
                                End If
                            ElseIf (UseDegrees = True) And (WindowsApplication4.MainForm.DefInstance.cccos.Text = "cos") Then
                                If IsInverse = False Then
                                    calcu = eleme(j + 1) * ElasticModulus / 180
                                    resu = Math.Tan(calcu)
                                Else
                                    calcu = Math.Atan(eleme(j + 1))
                                    resu = calcu * 180 / ElasticModulus
                                End If
                            End If
                        Case "Senh"
                            If (UseDegrees = False) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    ' The denominator subtracts a negated term, so it equals e^v +
                                    ' e^-v and the result is tanh(v).
                                    resu = (Math.Exp(eleme(j + 1)) - Math.Exp(-1 * eleme(j + 1))) / (Math.Exp(eleme(j + 1)) - -Math.Exp(-eleme(j + 1)))
                                Else
                                    ' atanh = Log((1 + v) / (1 - v)) / 2. At v = 1 the denominator
                                    ' is zero.
                                    resu = Math.Log((1 + eleme(j + 1)) / (1 - eleme(j + 1))) / 2
                                End If
                            ElseIf (UseDegrees = True) And (IsHyperbolic = True) Then
                                If IsInverse = False Then
                                    calcu = eleme(j + 1)
                                    resu = (Math.Exp(calcu) - Math.Exp(-1 * calcu)) / (Math.Exp(calcu) - -Math.Exp(-calcu))
                                Else
                                    calcu = eleme(j + 1)
                                    resu = Math.Log((1 + calcu) / (1 - calcu)) / 2
                                End If
                            End If
                    End Select
                    Select Case j - 1
                        Case Is <= 0
                            eleme(j + 1) = resu
                        Case Is >= 1
                            Select Case signos(j - 1)
                                Case "*"
                                    eleme(j + 1) = eleme(j - 1) * resu
                                Case "/"
                                    eleme(j + 1) = eleme(j - 1) / resu
                                Case "+", "-"
                                    eleme(j + 1) = resu
                            End Select
                    End Select
            End Select
        Next

        ' Walking backwards, each run of "^", "*", "/" and function operators is collapsed into
        ' its first slot, which then holds the run's final value. For "2+3*4", the list [2, 3, 12]
        ' becomes [2, 12, 12].
        For j = i To 1 Step -1
            Select Case signos(j)
                Case "^"
                    eleme(j) = eleme(j + 1)
                Case "*"
                    eleme(j) = eleme(j + 1)
                Case "/"
                    eleme(j) = eleme(j + 1)
                Case "s", "c", "t"
                    eleme(j) = eleme(j + 1)
            End Select
        Next

        ' Only "+" and "-" are applied here, to the collapsed terms. For example, 2 + 12 gives 14.
        totales = eleme(1)
        For j = 1 To i
            Select Case signos(j)
                Case "+"
                    totales = totales + eleme(j + 1)
                Case "-"
                    totales = totales - eleme(j + 1)
            End Select
        Next

        Return True

' The runtime error text is shown padded with 20 spaces. Evaluate is still False at this point, so
' the call returns False.
tipoError:
        MsgBox(Err.Description & New String(" "c, 20), MsgBoxStyle.Critical, "Error en la ecuación.")
        Exit Function

    End Function

End Module
