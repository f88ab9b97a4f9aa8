' Spells out numbers in Spanish words, computes and checks modulo-11 check digits for identifiers
' written as number-hyphen-digit, and checks the format of three-part document numbers. The three
' kinds of method share no state: each works only on the string it receives. The check-digit
' calculation appears twice, once in RetornarDigitoVerificador and again inline in
' ValidarDigitoVerificador, so a change to the weighting or the final rule must be made in both.
' The two validators report each failure to the user through a MessageBox and then return False,
' unless the caller turns the message off.
Partial Public Class CSistema
    Inherits CError

#Region "METODOS PROPIOS"

    ''' <summary>
    ''' Converts a numeric string to upper-case Spanish words, one digit at a time from the highest
    ''' place down. Any decimal part is appended as digits, not as words. For example, "1234.5"
    ''' gives "MIL DOSCIENTOS TREINTA Y CUATRO con 50" (the 1 becomes UN, which is then removed
    ''' before MIL).
    ''' </summary>
    Function NumeroALetra2(ByVal numero As String) As String
        Dim Entero As String = ""
        Dim fraccion As String = ""
        ' This flag has two uses. While the string is split, "S" means the loop has passed the
        ' decimal point. After it is reset below, "S" means the tens word already includes the
        ' units, as in DIEZ or VEINTE, so the units digit must not be spoken again.
        Dim ModoFraccion As String = "N"
        ' Collects the words. It may start unassigned, and string concatenation treats that as
        ' empty.
        Dim ModoEntero As String
        Dim i As Integer
        Dim n As Integer
        Dim b As Integer

        ' A leading minus is removed, and "menos " starts the output.
        If Mid(numero, 1, 1) = "-" Then
            numero = Mid(numero, 2, numero.ToString.Length - 1).ToString()
            ModoEntero = "menos "
        End If

        ' Strips leading zeros. The loop bound is fixed at the original length, and the loop exits
        ' at the first non-zero character. An input of all zeros ends up empty and returns "". An
        ' input such as "0.5" leaves no whole part and returns just "con 50".
        For n = 1 To numero.ToString.Length
            If Mid(numero, 1, 1) = "0" Then
                numero = Trim(Mid(numero, 2, numero.ToString.Length).ToString())
                If Trim(numero.ToString.Length) = 0 Then
                    ModoEntero = ""
                End If
            Else
                Exit For
            End If
        Next n

        ' The digits before the first point go to the whole part and every later digit goes to the
        ' fraction. Any further points are simply dropped.
        For n = 1 To Len(numero)
            If Mid(numero, n, 1) = "." Then
                ModoFraccion = "S"
            Else
                If ModoFraccion = "N" Then
                    Entero = Entero & Mid(numero, n, 1)
                Else
                    fraccion = fraccion & Mid(numero, n, 1)
                End If
            End If
        Next n

        ' A single fraction digit counts as tenths, so ".5" becomes "50".
        If Len(fraccion) = 1 Then
            fraccion = fraccion & "0"
        End If
        ModoFraccion = "N"

        ' Val reads the whole string, fraction included, so "999999999.5" is over the limit and
        ' returns an empty string.
        If Val(numero) <= 999999999 Then
            ' n is the place value counted from the right (1 = units, 4 = thousands, 7 =
            ' millions), and b is that digit's position from the left. For "1234", n = 4 gives b =
            ' 1.
            For n = Len(Entero) To 1 Step -1
                b = Len(Entero) - (n - 1)
                Select Case n
                    ' Hundreds of each three-digit group. A 0 adds nothing. CIEN is used only when
                    ' both following digits are 0, so 100000 gives "CIEN MIL " and 105 gives
                    ' "CIENTO CINCO ".
                    Case 3, 6, 9
                        Select Case Mid(Entero, b, 1)
                            Case "1"
                                If Mid(Entero, b + 1, 1) = "0" And Mid(Entero, b + 2, 1) = "0" Then
                                    ModoEntero = ModoEntero & "CIEN "
                                Else
                                    ModoEntero = ModoEntero & "CIENTO "
                                End If
                            Case "2"
                                ModoEntero = ModoEntero & "DOSCIENTOS "
                            Case "3"
                                ModoEntero = ModoEntero & "TRESCIENTOS "
                            Case "4"
                                ModoEntero = ModoEntero & "CUATROCIENTOS "
                            Case "5"
                                ModoEntero = ModoEntero & "QUINIENTOS "
                            Case "6"
                                ModoEntero = ModoEntero & "SEISCIENTOS "
                            Case "7"
                                ModoEntero = ModoEntero & "SETECIENTOS "
                            Case "8"
                                ModoEntero = ModoEntero & "OCHOCIENTOS "
                            Case "9"
                                ModoEntero = ModoEntero & "NOVECIENTOS "
                        End Select

                    Case 2, 5, 8
                        ' Reset for every tens digit. A tens digit of 0 leaves it "N", so the
                        ' units digit that follows is still spoken.
                        ModoFraccion = "N"
                        Select Case Mid(Entero, b, 1)
                            Case "1"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "DIEZ "
                                End If
                                If Mid(Entero, b + 1, 1) = "1" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "ONCE "
                                End If
                                If Mid(Entero, b + 1, 1) = "2" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "DOCE "
                                End If
                                If Mid(Entero, b + 1, 1) = "3" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "TRECE "
                                End If
                                If Mid(Entero, b + 1, 1) = "4" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "CATORCE "
                                End If
                                If Mid(Entero, b + 1, 1) = "5" Then
                                    ModoFraccion = "S"
                                    ModoEntero = ModoEntero & "QUINCE "
                                End If
                                ' For 16 to 19 the prefix has no trailing space, so the units word
                                ' completes it: 17 becomes "DIECI" + "SIETE " = "DIECISIETE ".
                                If Mid(Entero, b + 1, 1) > "5" Then
                                    ModoFraccion = "N"
                                    ModoEntero = ModoEntero & "DIECI"
                                End If
                            Case "2"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "VEINTE "
                                    ModoFraccion = "S"
                                Else
                                    ' Like DIECI, this joins with the units word: 21000 becomes
                                    ' "VEINTI" + "UN " + "MIL ".
                                    ModoEntero = ModoEntero & "VEINTI"
                                    ModoFraccion = "N"
                                End If
                            Case "3"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "TREINTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "TREINTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "4"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "CUARENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "CUARENTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "5"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "CINCUENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "CINCUENTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "6"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "SESENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "SESENTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "7"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "SETENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "SETENTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "8"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "OCHENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "OCHENTA Y "
                                    ModoFraccion = "N"
                                End If
                            Case "9"
                                If Mid(Entero, b + 1, 1) = "0" Then
                                    ModoEntero = ModoEntero & "NOVENTA "
                                    ModoFraccion = "S"
                                Else
                                    ModoEntero = ModoEntero & "NOVENTA Y "
                                    ModoFraccion = "N"
                                End If
                        End Select

                    ' Units are added only when the tens case left the flag "N". A 1 is UNO only
                    ' in the last place; in the thousands and millions places it is UN, as in "UN
                    ' MILLON".
                    Case 1, 4, 7
                        Select Case Mid(Entero, b, 1)
                            Case "1"
                                If ModoFraccion = "N" Then
                                    If n = 1 Then
                                        ModoEntero = ModoEntero & "UNO "
                                    Else
                                        ModoEntero = ModoEntero & "UN "
                                    End If
                                End If
                            Case "2"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "DOS "
                                End If
                            Case "3"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "TRES "
                                End If
                            Case "4"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "CUATRO "
                                End If
                            Case "5"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "CINCO "
                                End If
                            Case "6"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "SEIS "
                                End If
                            Case "7"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "SIETE "
                                End If
                            Case "8"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "OCHO "
                                End If
                            Case "9"
                                If ModoFraccion = "N" Then
                                    ModoEntero = ModoEntero & "NUEVE "
                                End If
                        End Select
                End Select

                ' In a four-digit number starting with 1, the last three characters ("UN ") are
                ' removed, so 1500 reads "MIL QUINIENTOS " and not "UN MIL". MIL is left out when
                ' a number of seven or more digits has 000 in its thousands group: 5000000 gives
                ' "CINCO MILLONES ", while 5001000 keeps "MIL".
                If n = 4 Then
                    If Len(Entero) = 4 And Mid(Entero, 1, 1) = "1" Then
                        ModoEntero = Mid(ModoEntero, 1, Len(ModoEntero) - 3)
                    End If
                    If Len(Entero) < 7 OrElse Mid(Entero, Len(Entero) - 5, 3) <> "000" Then
                        ModoEntero = ModoEntero & "MIL "
                    End If
                End If
                ' The singular is used only for exactly seven digits led by 1, so 1000000 is "UN
                ' MILLON " and 2000000 is "DOS MILLONES ".
                If n = 7 Then
                    If Len(Entero) = 7 And Mid(Entero, 1, 1) = "1" Then
                        ModoEntero = ModoEntero & "MILLON "
                    Else
                        ModoEntero = ModoEntero & "MILLONES "
                    End If
                End If
            Next n

            ' The words already end with a space, so the fraction follows directly after "con ".
            If fraccion <> "" Then
                Return ModoEntero & "con " & fraccion
            Else
                Return ModoEntero
            End If
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Returns the modulo-11 check digit for the given number text. The digits are weighted 2, 3, 4
    ''' and so on from the right and summed, and the remainder decides the digit. For example, "123"
    ''' gives 3×2 + 2×3 + 1×4 = 16, 16 mod 11 = 5, and 11 − 5 = 6.
    ''' </summary>
    Public Function RetornarDigitoVerificador(ByVal RUC As String) As Integer
        Dim iK As Integer
        Dim iA As Long
        Dim iB As Object
        Dim DV As Object
        Dim RUC_DV As String = ""
        Dim Numeros As String
        Dim DVCalculado As Object
        Dim Largo As Object
        Dim Digito As Object
        Dim Act1, Act2, Act3, Act5 As Object

        iK = 11
        RUC_DV = ""

        Numeros = ""
        Numeros = RUC

        ' Any character that is not 0-9 is replaced by the decimal code of its upper-case form, so
        ' "A" adds "65" and a hyphen adds "45" to the digits that are weighted.
        For Act1 = 1 To Len(Numeros)
            Act2 = Mid(Numeros, Act1, 1)

            iA = Asc(UCase(Act2))

            If Not (iA >= 48 And iA <= 57) Then
                RUC_DV = RUC_DV & iA
            Else
                RUC_DV = RUC_DV & Act2
            End If
        Next

        DV = 2
        DVCalculado = 0

        ' The weight cycles through 2 to 11 and goes back to 2 on the twelfth digit from the
        ' right.
        For Act1 = Len(RUC_DV) To 1 Step -1
            If DV > iK Then
                DV = 2
            End If

            iB = Val(Mid(RUC_DV, Act1, 1))
            DVCalculado = DVCalculado + (iB * DV)
            DV = DV + 1
        Next
        Largo = DVCalculado Mod 11


        ' A remainder of 0 or 1 gives check digit 0; any other remainder r gives 11 − r, so the
        ' result is always between 0 and 9. An empty input sums to 0 and also returns 0.
        If Largo > 1 Then
            Digito = 11 - Largo
        Else
            Digito = 0
        End If

        Return Digito
    End Function

    ''' <summary>
    ''' Checks "number-digit" text against the same modulo-11 calculation as
    ''' RetornarDigitoVerificador. MostrarMensaje controls only whether a mismatch is shown to the
    ''' user. Validar makes the check stricter.
    ''' </summary>
    Public Function ValidarDigitoVerificador(ByVal RUC As String, Optional ByVal MostrarMensaje As Boolean = True, Optional ByVal Validar As Boolean = False) As Boolean

        Dim iK As Integer
        Dim iA As Long
        Dim iB As Object
        Dim DV As Object
        Dim RUC_DV As String
        Dim Digitos As String
        Dim Numeros As String
        Dim DVCalculado As Object
        Dim Largo As Object
        Dim Digito As Object
        Dim Act1, Act2, Act3, Act5 As Object
        Dim Rta As Boolean = False


        ' Without a hyphen no check digit is verified. The result is True only when the text is
        ' numeric and Validar is False.
        If Not RUC.Contains("-") Then
            If IsNumeric(RUC) And Not Validar Then
                Rta = True
            Else
                Rta = False
            End If
        Else

            ' Spaces cause an early rejection only when Validar is set. Otherwise a space in the
            ' number part is weighted as its code "32".
            If RUC.Contains(" ") And Validar Then
                Return False
            End If

            iK = 11
            RUC_DV = ""
            Digitos = ""

            Numeros = ""
            ' The text before the first hyphen is weighted and the text after it is the expected
            ' digit. Anything after a second hyphen is ignored.
            Numeros = RUC.Split(CChar("-"))(0)

            RUC_DV = RUC.Split(CChar("-"))(1)

            For Act1 = 1 To Len(Numeros)
                Act2 = Mid(Numeros, Act1, 1)

                iA = Asc(UCase(Act2))

                If Not (iA >= 48 And iA <= 57) Then
                    Digitos = Digitos & iA
                Else
                    Digitos = Digitos & Act2
                End If
            Next

            DV = 2
            DVCalculado = 0

            For Act1 = Len(Digitos) To 1 Step -1
                If DV > iK Then
                    DV = 2
                End If

                iB = Val(Mid(Digitos, Act1, 1))
                DVCalculado = DVCalculado + (iB * DV)
                DV = DV + 1
            Next
            Largo = DVCalculado Mod 11

            If Largo > 1 Then
                Digito = 11 - Largo
            Else
                Digito = 0
            End If

            ' The comparison is an exact string comparison, so "05" or "5 " does not match 5. Rta
            ' starts as False, so a mismatch returns False whether or not the message is shown.
            If Digito.ToString = RUC_DV Then
                Rta = True
            Else

                If MostrarMensaje Then
                    MessageBox.Show("El digito verificador no es correcto! Deberia ser: " + Digito.ToString, "Digito Verificador", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Rta = False
                Else
                    'no emitir mensaje pero retornar false
                End If
            End If
        End If

        Return Rta
    End Function

    ''' <summary>
    ''' Checks a document number of the form "001-002-1234567": three digits, three digits, then a
    ''' serial with no leading zero, 9 to 15 characters in all. The checks run in order, and the
    ''' first one that fails shows its message and returns False.
    ''' </summary>
    Public Function ControlarNroDocumento(ByVal NroDocumento As String) As Boolean

        If NroDocumento Is Nothing Then
            MessageBox.Show("El nro no es correcto!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If NroDocumento.Length < 9 Then
            MessageBox.Show("El nro de Factura debe tener como minimo 9 digitos!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If NroDocumento.Contains(" ") Then
            MessageBox.Show("El numero de documento no debe contener espacios!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If Not NroDocumento.Contains("-") Then
            MessageBox.Show("El numero de documento no esta separado por guiones!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Dim Partes() As String = NroDocumento.Split(CChar("-"))

        ' Exactly three parts means exactly two hyphens. Because of this, the serial part cannot
        ' contain a hyphen later on.
        If Not Partes.GetLength(0) = 3 Then
            MessageBox.Show("El nro do decumento no tiene 2 guiones!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' IsNumeric alone also accepts signs and other symbols. The Like pattern finds any
        ' character other than 0-9, so both checks must pass.
        If Not IsNumeric(Partes(0)) OrElse Partes(0) Like "*[!0-9]*" Then
            MessageBox.Show("La referencia a la sucursal no es valida!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If


        If Not Partes(0).Length = 3 Then
            MessageBox.Show("La referencia a la sucursal debe tener 3 digitos!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If Not IsNumeric(Partes(1)) OrElse Partes(1) Like "*[!0-9]*" Then
            MessageBox.Show("La referencia al punto de expedicion no es valida!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If Not Partes(1).Length = 3 Then
            MessageBox.Show("La referencia al punto de expedicion debe tener 3 digitos!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        If Not IsNumeric(Partes(2)) Then
            MessageBox.Show("El nro de documento no es valida!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        ' This is safe on an empty serial because IsNumeric has already rejected it.
        If Partes(2).Substring(0, 1) = "0" Then
            MessageBox.Show("El nro de documento debe ser sin ceros a la izquierda!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If


        ' Rejects the serial at its first period, comma or hyphen.
        For i As Integer = 0 To Partes(2).Length - 1
            Dim cCaracter As String = Partes(2).Substring(i, 1)
            Select Case cCaracter
                Case "-"
                    MessageBox.Show("El nro de documento debe ser numerico solo, sin simbolos y sin ceros a la izquierda!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Case ","
                    MessageBox.Show("El nro de documento debe ser numerico solo, sin simbolos y sin ceros a la izquierda!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                Case "."
                    MessageBox.Show("El nro de documento debe ser numerico solo, sin simbolos y sin ceros a la izquierda!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
            End Select
        Next

        ' The two three-digit parts and their two hyphens take 8 characters, so this limit leaves
        ' 1 to 7 digits for the serial.
        If NroDocumento.Length > 15 Then
            MessageBox.Show("El nro no puede ser mayor a 15 digitos!", "Formato incorrecto", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Return True

    End Function

#End Region

End Class
