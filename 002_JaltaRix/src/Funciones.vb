''' <summary>
''' Converts an amount to Spanish words for pesos, with cents written as a fraction, and provides a
''' reversible text transformation keyed by a second string. The conversion formats the value to two
''' decimals, cuts the integer digits into up to four three-digit blocks from the right, then walks
''' them from the highest down, building hundreds, tens and units words per block and appending MIL
''' or MILLONES by position. Decryption only reads the layout encryption writes, so both need the
''' same key. Each function catches any exception, shows a message box and returns an error text
''' rather than throwing.
''' </summary>
Public Class Funciones
    Public _Version As String = "12.03"

    ''' <summary>
    ''' Chooses the suffix: Numerico ends with the cents as /100, Moneda adds M.N., Contable also
    ''' wraps the whole result in parentheses.
    ''' </summary>
    Enum enumTipos_Conversion
        Numerico
        Moneda
        Contable
    End Enum

    Function _Convertir_Numero_A_Letra(ByVal _Numero As Double, _Tipo_Conversion As enumTipos_Conversion) As String
        Try
            Dim xNumero, xD, xUnidades, xLetras, xDecena, xCentena, xLetra_Enteros, xParcial, xCadena, xConjuncion As String
            Dim iNumParcial, iNumDecimales, iDecena, iUnidad, iIndice As Integer
            Dim xTresDigitos, xUnidadesAux As String
            Dim iUnidadMillar As Integer

            ' Word tables are indexed by digit minus one; VEINTI has no trailing space so it joins
            ' the units word, as in VEINTIUN for 21.
            Dim xSingulares() As String = New String() {"UN ", "DOS ", "TRES ", "CUATRO ", "CINCO ", "SEIS ", "SIETE ", "OCHO ", "NUEVE "}
            Dim xDecenas1() As String = New String() {"ONCE ", "DOCE ", "TRECE ", "CATORCE ", "QUINCE ", "DIECISEIS ", "DIECISIETE ", "DIECIOCHO ", "DIECINUEVE "}
            Dim xDecenas2() As String = New String() {"DIEZ ", "VEINTI", "TREINTA ", "CUARENTA ", "CINCUENTA ", "SESENTA ", "SETENTA ", "OCHENTA ", "NOVENTA "}
            Dim xCentenas() As String = New String() {"CIENTO ", "DOSCIENTOS ", "TRESCIENTOS ", "CUATROCIENTOS ", "QUINIENTOS ",
                                                      "SEISCIENTOS ", "SETECIENTOS ", "OCHOCIENTOS ", "NOVECIENTOS "}
            ' Block slots start as sentinel words; a slot still holding its sentinel after
            ' splitting marks a block the number does not reach.
            Dim xBlq() As String = New String() {"UNO", "DOS", "TRES", "CUATRO"}

            ' Str always uses a period as decimal separator; Format then forces two decimals, and
            ' an amount below 1 comes out with no integer digits, as .50 for 0.5.
            xNumero = Trim(Str(_Numero))                'Función que devuelve el número que entra en formato de cadena, con recortes de blancos por los 2 lados. 
            xNumero = Format(CDbl(xNumero), "#.00")     'Formateamos el número recibido para forzar a que tenga 2 decimales

            ' Holds the full string length, not a decimal count; the last two characters are the
            ' cents, so 1234.5 becomes 1234.50 with length 7 and cents 50.
            iNumDecimales = Microsoft.VisualBasic.Len(xNumero)                  'Obtenemos el numero de caracteres
            xD = Microsoft.VisualBasic.Mid(xNumero, iNumDecimales - 1, 2)       'Obtenemos los centavos

            xUnidadesAux = ""
            iNumParcial = 0
            xCentena = ""
            xDecena = ""
            xUnidades = ""
            xLetra_Enteros = ""
            xLetras = ""

            If _Numero > 1.99 Then
                xCadena = "PESOS "
            Else
                xCadena = "PESO "
            End If

            ' A length over 6 means at least four integer digits; block 0 takes the last three and
            ' each higher block the next group, the leftmost taking whatever digits remain, so
            ' 1234.50 gives block 0 = 234 and block 1 = 1.
            If iNumDecimales > 6 Then			       ' cantidades >= a $ 1000.00
                xBlq(0) = Microsoft.VisualBasic.Mid(xNumero, iNumDecimales - 5, 3)
                If iNumDecimales = 9 Or iNumDecimales > 9 Then
                    xBlq(1) = Microsoft.VisualBasic.Mid(xNumero, iNumDecimales - 8, 3)
                ElseIf iNumDecimales = 7 Then
                    xBlq(1) = Microsoft.VisualBasic.Mid(xNumero, 1, 1)
                ElseIf iNumDecimales = 8 Then
                    xBlq(1) = Microsoft.VisualBasic.Mid(xNumero, 1, 2)
                End If
                If iNumDecimales > 12 Then
                    xBlq(2) = Microsoft.VisualBasic.Mid(xNumero, iNumDecimales - 11, 3)
                    xBlq(3) = Microsoft.VisualBasic.Mid(xNumero, 1, iNumDecimales - 12)
                ElseIf iNumDecimales = 12 Then
                    xBlq(2) = Microsoft.VisualBasic.Mid(xNumero, 1, 3)
                ElseIf iNumDecimales = 11 Then
                    xBlq(2) = Microsoft.VisualBasic.Mid(xNumero, 1, 2)
                ElseIf iNumDecimales = 10 Then
                    xBlq(2) = Microsoft.VisualBasic.Mid(xNumero, 1, 1)
                End If
            Else
                ' Below 1000 the whole integer part is block 0; for amounts under 1 it is empty
                ' and Val reads it as 0, so no integer words are produced.
                xBlq(0) = Microsoft.VisualBasic.Mid(xNumero, 1, iNumDecimales - 3)    'Sin cifras millonarias
            End If

            ' Finds the highest filled block by checking which slots still hold their sentinel;
            ' 1234.50 leaves slot 2 as TRES, giving 1.
            If xBlq(1) = "DOS" Then
                iUnidadMillar = 0
            Else
                If xBlq(2) = "TRES" Then
                    iUnidadMillar = 1
                ElseIf xBlq(3) = "CUATRO" Then
                    iUnidadMillar = 2
                Else
                    iUnidadMillar = 3
                End If
            End If

            xLetras = ""
            ' Both entries are reset each pass because an exact 100 or 20 overwrites them with
            ' CIEN or VEINTE, which would otherwise carry into lower blocks.
            For n = iUnidadMillar To 0 Step -1
                xCentenas(0) = "CIENTO "
                xDecenas2(1) = "VEINTI"
                xTresDigitos = xBlq(n)

                ' Val plus zero-padding normalizes the block to three digits, so block 1 = 1
                ' becomes 001 with tens 0 and units 1.
                iNumParcial = Val(xTresDigitos)
                xTresDigitos = Format(iNumParcial, "000")

                iDecena = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 2, 1))
                iUnidad = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))

                ' Y joins tens and units only from 31 up; 21 to 29 use the VEINTI prefix instead.
                If iDecena > 2 And iUnidad > 0 Then
                    xConjuncion = "Y "
                Else
                    xConjuncion = ""
                End If

                'Analizamos las centenas
                If iNumParcial > 99 Then
                    ' Only exactly 100 reads CIEN, while 101 to 199 keep CIENTO; the CIEN marker
                    ' sends the last two digits to the tens stage below.
                    If iNumParcial = 100 Then
                        xCentenas(0) = "CIEN "
                    End If
                    iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 1, 1))
                    iIndice = iIndice - 1
                    xCentena = xCentenas(iIndice)
                    xUnidadesAux = "CIEN"
                ElseIf iNumParcial = 10 Or iNumParcial > 19 Then
                    If iNumParcial = 20 Then
                        xDecenas2(1) = "VEINTE "
                    End If
                    iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 2, 1))
                    iIndice = iIndice - 1
                    xCentena = xDecenas2(iIndice) & xConjuncion
                    xUnidadesAux = "DIEZ"
                ElseIf iNumParcial > 10 And iNumParcial < 20 Then
                    iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))
                    iIndice = iIndice - 1
                    xCentena = xDecenas1(iIndice)
                    xUnidadesAux = "UNIDAD"
                ElseIf iNumParcial > 0 And iNumParcial < 10 Then
                    iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))
                    iIndice = iIndice - 1
                    xCentena = xSingulares(iIndice)
                    xUnidadesAux = "UNIDAD"
                ElseIf iNumParcial = 0 Then
                    xCentena = ""
                    xUnidadesAux = "CERO"
                End If

                'Analizamos las Decenas
                If xUnidadesAux = "CIEN" Then
                    ' For 234 the remaining 34 gives TREINTA Y and passes 4 to the units stage,
                    ' which adds CUATRO.
                    iNumParcial = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 2, 2))
                    If iNumParcial = 10 Or iNumParcial > 19 Then
                        If iNumParcial = 20 Then
                            xDecenas2(1) = "VEINTE "
                        End If
                        iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 2, 1))
                        iIndice = iIndice - 1
                        xDecena = xDecenas2(iIndice) & xConjuncion
                        xUnidadesAux = "DIEZ"
                    ElseIf iNumParcial > 10 And iNumParcial < 20 Then
                        iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))
                        iIndice = iIndice - 1
                        xDecena = xDecenas1(iIndice)
                        xUnidadesAux = "UNIDAD"
                    ElseIf iNumParcial > 0 And iNumParcial < 10 Then
                        iIndice = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))
                        iIndice = iIndice - 1
                        xDecena = xSingulares(iIndice)
                        xUnidadesAux = "UNIDAD"
                    ElseIf iNumParcial = 0 Then
                        xDecena = ""
                        xUnidadesAux = "UNIDAD"
                    End If
                Else
                    xDecena = ""
                End If
                'Analizamos las Unidades
                If xUnidadesAux = "DIEZ" Then
                    iNumParcial = Val(Microsoft.VisualBasic.Mid(xTresDigitos, 3, 1))
                    If iNumParcial > 0 Then
                        xUnidades = xSingulares(iNumParcial - 1)
                        xUnidadesAux = "UNIDAD"
                    ElseIf iNumParcial = 0 Then
                        xUnidades = ""
                        xUnidadesAux = "UNIDAD"
                    End If
                Else
                    xUnidades = ""
                End If

                ' MILLONES goes on block 2 and MIL on blocks 1 and 3, so block 3 reads as
                ' thousands of millions; a zero block 1 adds nothing, while a zero block 2 still
                ' adds MILLONES when block 3 exists, as in CINCO MIL MILLONES.
                If xUnidadesAux = "UNIDAD" And n >= 1 Then
                    If n = 2 Then
                        xLetra_Enteros = "MILLONES "
                    ElseIf n = 1 Or n = 3 Then
                        xLetra_Enteros = "MIL "
                    End If
                ElseIf xUnidadesAux = "CERO" And n = 2 And iUnidadMillar = 3 Then
                    xLetra_Enteros = "MILLONES "
                ElseIf xUnidadesAux = "CERO" Or n = 1 Then
                    xLetra_Enteros = ""
                End If

                xParcial = xCentena & xDecena & xUnidades & xLetra_Enteros
                ' Corrects singular forms: a lone one in block 2 of a number with three blocks
                ' becomes UN MILLON, and a lone one in block 3 becomes MIL.
                If xParcial = "UN MILLONES " And iUnidadMillar = 2 Then
                    xParcial = "UN MILLON "
                ElseIf xParcial = "UN MIL " And n = 3 Then
                    xParcial = "MIL "
                End If

                xLetras &= xParcial

                xParcial = ""
                xCentena = ""
                xDecena = ""
                xUnidades = ""
                xLetra_Enteros = ""
                xConjuncion = ""
            Next

            ' For 1234.50 as Moneda the result is UN MIL DOSCIENTOS TREINTA Y CUATRO PESOS 50 /100
            ' M.N.
            Select Case _Tipo_Conversion
                Case enumTipos_Conversion.Numerico
                    xLetras = xLetras & xCadena & xD + " /100"
                Case enumTipos_Conversion.Moneda
                    xLetras = xLetras & xCadena & xD + " /100  M.N."
                Case enumTipos_Conversion.Contable
                    xLetras = "(" & xLetras & xCadena & xD + " /100  M.N.)"
            End Select

            Return xLetras
        Catch ex As Exception
            MsgBox("Error de Conversión de Número a Letra: " & vbNewLine & ex.Message & vbNewLine & "Contacte con el administrador del programa", MsgBoxStyle.Critical, "JaltaRix")
            Return "Error de Conversión de Número a Letra"
        End Try
    End Function

    ''' <summary>
    ''' Pads the shorter of text and key with spaces to equal length, then writes two characters per
    ''' position, text code plus key code followed by key code plus 104, so output is twice the
    ''' padded length; text A (65) with key B (66) gives codes 131 and 170. Empty text returns an
    ''' empty string.
    ''' </summary>
    Function _Encriptar_Texto(ByVal _Texto As String, ByVal _Clave As String) As String
        Try
            Dim vCadena As String = ""
            If _Texto.Length > 0 Then
                Dim vTam_Texto As Integer = _Texto.Length

                Dim vCol As Integer
                Dim vChar As String
                If _Texto.Length > _Clave.Length Then
                    vCol = _Texto.Length - _Clave.Length
                    _Clave = _Clave & Space(vCol)
                Else
                    vCol = _Clave.Length - _Texto.Length
                    _Texto = _Texto & Space(vCol)
                End If

                For vCol = 0 To _Texto.Length - 1
                    vChar = Chr(Asc(_Texto.Substring(vCol, 1)) + Asc(_Clave.Substring(vCol, 1)))
                    vCadena &= vChar & Chr(Asc(_Clave.Substring(vCol, 1)) + 104)
                Next
            End If

            Return vCadena
        Catch ex As Exception
            MsgBox("Error al Encriptación: " & vbNewLine & ex.Message & vbNewLine & "Contacte con el administrador del programa", MsgBoxStyle.Critical, "JaltaRix")
            Return "Error de Desencriptación"
        End Try
    End Function

    ''' <summary>
    ''' Pads the same way, then reads only even positions and subtracts the key code at half that
    ''' position, skipping the second character of each pair; codes 131 and 170 with key B give back
    ''' A. The final Trim drops padding spaces, along with any leading or trailing spaces of the
    ''' original.
    ''' </summary>
    Function _Desencriptar_Texto(ByVal _Texto As String, ByVal _Clave As String) As String
        Try
            Dim vCadena As String = ""
            If _Texto.Length > 0 Then
                Dim vTam As Integer
                Dim vCol As Integer
                Dim vChar As String
                If _Texto.Length > _Clave.Length Then
                    vCol = _Texto.Length - _Clave.Length
                    _Clave = _Clave & Space(vCol)
                Else
                    vCol = _Clave.Length - _Texto.Length
                    _Texto = _Texto & Space(vCol)
                End If

                vTam = 0
                For vCol = 0 To _Texto.Length - 1 Step 2
                    vChar = Chr(Asc(_Texto.Substring(vCol, 1)) - Asc(_Clave.Substring(vTam, 1)))
                    vCadena &= vChar
                    vTam = vTam + 1
                Next
            End If

            Return vCadena.Trim
        Catch ex As Exception
            MsgBox("Error de Desencrptación: " & vbNewLine & ex.Message & vbNewLine & "Contacte con el administrador del programa", MsgBoxStyle.Critical, "JaltaRix")
            Return "Error de Desencrptación"
        End Try
    End Function

End Class
