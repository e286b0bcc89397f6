Option Compare Text

Imports System.Net

'NOT visible from COM/VBA
<System.Runtime.InteropServices.ComVisible(False)>
Friend Module Utils

    ''' <summary>
    ''' Se passar uma String vazia, considera Nulo e retorna Nothing
    ''' </summary>
    ''' <param name="pIntegerObj"></param>
    ''' <returns></returns>
    Public Function NullToNullableInt(ByVal pIntegerObj As Object) As Integer?
        ' The one-argument form passes True, so an empty string is treated as null here and
        ' gives Nothing.
        Return NullToNullableInt(pIntegerObj, True)
    End Function

    ''' <summary>
    ''' Se pEmprtyStringAsNull for True, considera converter String vazia em Nulo (retornando Nothing)
    ''' Se passar uma String vazia, considera Nulo e retorna Nothing
    ''' </summary>
    ''' <param name="pIntegerObj"></param>
    ''' <param name="pEmprtyStringAsNull"></param>
    ''' <returns></returns>
    Public Function NullToNullableInt(ByVal pIntegerObj As Object, pEmprtyStringAsNull As Boolean) As Integer?

        ' Nothing and DBNull both come back as an Integer? with no value, which lets callers tell
        ' a missing value from a real zero.
        If pIntegerObj Is Nothing Then
            Return Nothing
        ElseIf TypeOf pIntegerObj Is DBNull Then
            Return Nothing
        Else
            If pEmprtyStringAsNull Then
                ' A string holding only spaces counts as empty here too, so " " gives Nothing
                ' instead of reaching CInt.
                If NullToString(pIntegerObj, "").Trim = "" Then
                    Return Nothing
                Else
                    ' CInt rounds half to even, so "2.5" gives 2 and "3.5" gives 4. A non-numeric
                    ' string throws InvalidCastException, and a value outside the Integer range
                    ' throws OverflowException.
                    Dim intNullableValue As Integer? = CInt(pIntegerObj)
                    Return intNullableValue
                End If
            Else
                ' Without the flag every non-null value goes to CInt, so a blank or non-numeric
                ' string throws.
                Dim intNullableValue As Integer? = CInt(pIntegerObj)
                Return intNullableValue
            End If
        End If
    End Function

    ''' <summary>
    ''' Retorna nullable DateTime (tambem tratando de Nullable Generics que são convertidos para Value)
    ''' </summary>
    ''' <param name="pDateObj"></param>
    ''' <param name="pEmprtyStringAsNull"></param>
    ''' <returns></returns>
    Public Function NullToNullableDate(ByVal pDateObj As Object, ByVal pEmprtyStringAsNull As Boolean) As Date?

        If pDateObj Is Nothing Then
            Return Nothing
        ElseIf TypeOf pDateObj Is DBNull Then
            Return Nothing
        Else
            If pEmprtyStringAsNull Then
                ' Blank or whitespace-only input gives Nothing; any other text must parse as a
                ' date in the current culture, or CDate throws.
                If NullToString(pDateObj, "").Trim = "" Then
                    Return Nothing
                Else
                    Dim objDateNullableValue As Date? = CDate(pDateObj)
                    Return objDateNullableValue
                End If
            Else
                Dim objDateNullableValue As Date? = CDate(pDateObj)
                Return objDateNullableValue
            End If
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado retorna 0 (valor default de Decimal) para DBNull(Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pDecimalObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToDecimal(ByVal pDecimalObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Decimal = 0) As Decimal
        ' The Nothing and DBNull tests must run before IsNullableWithoutValue, because it calls
        ' GetType and would fail on Nothing.
        If pDecimalObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pDecimalObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pDecimalObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' A string that is not a number throws InvalidCastException; there is no fallback to
            ' the default.
            Return CDec(pDecimalObj)
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado retorna 0 (valor default de Double) para DBNull(Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pDoubleObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToDouble(ByVal pDoubleObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Double = 0) As Double
        If pDoubleObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pDoubleObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pDoubleObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' Strings are parsed with the current culture, so "1,5" and "1.5" can give different
            ' results on different machines.
            Return CDbl(pDoubleObj)
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado retorna 0 (valor default de Single) para DBNull(Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pSingleObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToSingle(ByVal pSingleObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Single = 0) As Single
        If pSingleObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pSingleObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pSingleObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' Single keeps about 7 significant digits, so 16777217 comes back as 16777216.
            Return CSng(pSingleObj)
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing não for informado retorna False para DBNull (Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pBooleanObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToBool(ByVal pBooleanObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Boolean = False) As Boolean
        If pBooleanObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pBooleanObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pBooleanObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' Nonzero numbers give True, and the strings "True" and "False" are parsed. Any other
            ' string throws InvalidCastException.
            Return CBool(pBooleanObj)
        End If
    End Function

    ''' <summary>
    ''' A Boolean? argument binds to this overload rather than the Object one.
    ''' </summary>
    Public Function NullToBool(ByVal pBooleanNullable As Boolean?, Optional ByVal pReturnValueOnDBNullOrNothing As Boolean = False) As Boolean
        If pBooleanNullable Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf pBooleanNullable Is Nothing OrElse Not pBooleanNullable.HasValue Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' The Boolean? is unwrapped to its held value.
            Return pBooleanNullable
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNull não for informado, retorna Nothing para DBNull (Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <param name="pReturnValueOnDBNull"></param>
    ''' <returns></returns>
    Public Function NullToNothing(ByVal pObj As Object, Optional ByVal pReturnValueOnDBNull As Object = Nothing) As Object
        ' Only DBNull is replaced. Nothing passes through unchanged, so without a second argument
        ' both cases give Nothing.
        If TypeOf pObj Is DBNull Then
            Return pReturnValueOnDBNull
        Else
            Return pObj
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing não for informado, retorna string vazia para DBNull (Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToZero(ByVal pObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Object = "") As Object
        ' The default fallback is an empty string, not 0; pass 0 explicitly when a numeric result
        ' is needed.
        If pObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return pObj
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado, retorna string vazia para DBNull (Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToString(ByVal pObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As String = "") As String
        If pObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is String Then
            Return CStr(pObj)
        Else
            ' Numbers and dates render in the current culture, so 1.5 may appear as "1,5".
            Return pObj.ToString
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado ou a conversao falhar... retorna string vazia
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToShortDateString(ByVal pObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As String = "") As String
        If pObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pObj) Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pObj Is String Then
            ' A string is returned as given, even when it holds a date, so its format is not
            ' normalised.
            Return CStr(pObj)
        Else
            ' IsDate guards CDate, so a value that is not a date falls back to ToString instead of
            ' throwing.
            If IsDate(pObj) Then
                Return CDate(pObj).ToShortDateString
            Else
                Return pObj.ToString
            End If
        End If
    End Function

    ''' <summary>
    ''' NAO TEM NENHUM SIGNIFICADO... SO PARA EVITAR MANDAR CHAMAR NullToNumber(obj, 0)
    ''' </summary>
    ''' <param name="pIntegerObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToInt(ByVal pIntegerObj As Object, Optional ByVal pReturnValueOnDBNullOrNothing As Integer = -1) As Integer
        ' The default is -1 rather than 0, so a missing value stays distinct from a stored zero.
        ' Callers that want 0 must pass it.
        If pIntegerObj Is Nothing Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf TypeOf pIntegerObj Is DBNull Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf IsNullableWithoutValue(pIntegerObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CInt(pIntegerObj)
        End If
    End Function

    ''' <summary>
    ''' Se pReturnValueOnDBNullOrNothing nao for informado, retorna string vazia para DBNull (Nothing ou Nulo)
    ''' </summary>
    ''' <param name="pDateObj"></param>
    ''' <param name="pDateFormat"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToDateString(ByVal pDateObj As Object, Optional ByVal pDateFormat As DateFormat = DateFormat.ShortDate, Optional ByVal pReturnValueOnDBNullOrNothing As String = "") As String
        If pDateObj Is Nothing OrElse TypeOf pDateObj Is DBNull OrElse IsNullableWithoutValue(pDateObj) Then
            Return pReturnValueOnDBNullOrNothing
        ElseIf NullToString(pDateObj, "").Trim = "" Then
            Return pReturnValueOnDBNullOrNothing
        Else
            ' Output follows the current culture's date patterns for the chosen DateFormat.
            Return FormatDateTime(CDate(pDateObj), pDateFormat)
        End If
    End Function

    ''' <summary>
    ''' Se pDateObj for Nothing ou Nulo, retorna pReturnValueOnDBNullOrNothing
    ''' </summary>
    ''' <param name="pDateObj"></param>
    ''' <param name="pReturnValueOnDBNullOrNothing"></param>
    ''' <returns></returns>
    Public Function NullToDate(ByVal pDateObj As Object, ByVal pReturnValueOnDBNullOrNothing As DateTime) As DateTime

        ' There is no implicit fallback; the caller must supply one, such as Date.MinValue.
        If pDateObj Is Nothing OrElse TypeOf pDateObj Is DBNull OrElse IsNullableWithoutValue(pDateObj) Then
            Return pReturnValueOnDBNullOrNothing
        Else
            Return CDate(pDateObj)
        End If
    End Function

    ''' <summary>
    ''' Retorna True se Collection for Nothing, for vazia/empty (não tem itens)
    ''' </summary>
    ''' <param name="pCollection"></param>
    ''' <returns></returns>
    Public Function IsNullOrEmpty(ByVal pCollection As ICollection) As Boolean
        ' OrElse stops the Count call when the collection is Nothing.
        Return pCollection Is Nothing OrElse pCollection.Count = 0
    End Function

    ''' <summary>
    ''' Retorna True se o objeto passado for um Nullable sem valor (Nothing), se for Null não consegue retornar pois o método IsNullableWithoutValue exige o tipo,
    ''' mas retorna False caso seja Null (DBNull), o qual pode estar com algum valor, quando lido de tabela/json etc.
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <returns></returns>
    Public Function IsNullableWithoutValue(ByVal pObj As Object) As Boolean

        ' pObj must not be Nothing, because GetType would throw NullReferenceException. Every
        ' caller in this module tests for Nothing first.
        If pObj.GetType.IsGenericType AndAlso pObj.GetType.GetGenericArguments.Length = 1 AndAlso pObj.GetType.GetGenericArguments()(0) Is GetType(Nullable) Then
            Return Not CBool(pObj.GetType.GetProperty("HasValue", GetType(Boolean)).GetValue(pObj, Nothing))
        End If

        Return False
    End Function

    ''' <summary>
    ''' Retorna True se o objeto passado for de um tipo Nullable
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <returns></returns>
    Public Function IsNullableType(ByVal pObj As Object) As Boolean

        ' Same precondition: pObj must not be Nothing.
        If pObj.GetType.IsGenericType AndAlso pObj.GetType.GetGenericArguments.Length = 1 AndAlso pObj.GetType.GetGenericArguments()(0) Is GetType(Nullable) Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Compara geral que uma variável não esteja Nothing
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <returns></returns>
    Public Function IsNullOrNothing(ByVal pObj As Object) As Boolean
        ' The Nothing test has to come first, since IsNullableWithoutValue calls GetType.
        Return pObj Is Nothing OrElse TypeOf pObj Is System.DBNull OrElse IsNullableWithoutValue(pObj)
    End Function

    ''' <summary>
    ''' Compara geral que uma variável não esteja Nothing
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <returns></returns>
    Public Function IsNullOrNothing(ByVal pObj As Object, ByVal pEmptyStringAreLikeNull As Boolean) As Boolean
        If pEmptyStringAreLikeNull Then
            ' Any string that is empty or all spaces counts as null; values of other types are
            ' never treated as empty.
            Return pObj Is Nothing OrElse TypeOf pObj Is System.DBNull OrElse IsNullableWithoutValue(pObj) OrElse (TypeOf pObj Is String AndAlso ((CStr(pObj) = "" OrElse CStr(pObj).Trim = "")))
        Else
            Return pObj Is Nothing OrElse TypeOf pObj Is System.DBNull OrElse IsNullableWithoutValue(pObj)
        End If
    End Function

    ''' <summary>
    ''' Compara geral que uma variável não esteja Nothing e também que não tenha valor útil (vazia/empty), caso string
    ''' </summary>
    ''' <param name="pObj"></param>
    ''' <returns></returns>
    Public Function IsNullOrNothingOrEmptyString(ByVal pObj As Object) As Boolean
        ' Behaves the same as IsNullOrNothing(pObj, True).
        Return pObj Is Nothing OrElse TypeOf pObj Is System.DBNull OrElse IsNullableWithoutValue(pObj) OrElse
            (TypeOf pObj Is String AndAlso ((CStr(pObj) = "" OrElse CStr(pObj).Trim = "")))
    End Function


    ''' <summary>
    ''' The assignment replaces the whole protocol set for the process, so any protocol not listed
    ''' is switched off for all later connections. Call it before opening connections.
    ''' </summary>
    Public Sub ForceTls12_13()
        ' Forcar .NET usar TLS 1.2 e 1.3 (depende da versão do Windows e do .NET)
        ' 1.2 é a última versão homologada no SINIAV-Emar e Salesforce, reforçada pelo publicação do fim do suporte a versões TLS anteriores
        Try
            ' TLS 1.2 e 1.3 para .NET 4.6.1 ou superior
            ServicePointManager.SecurityProtocol =
                CType(SecurityProtocolType.Tls12 Or CType(3072, SecurityProtocolType) Or CType(12288, SecurityProtocolType), SecurityProtocolType)
        Catch ex As Exception
            ' So TLS 1.2 para .NET 4.6 ou inferior
            Try
                ' Runs only when the combined value is rejected. If this also fails, the error is
                ' swallowed and the protocol setting stays unchanged.
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12
            Catch ex2 As Exception

            End Try
        End Try
    End Sub

End Module
