' Shared helper routines for a Windows Forms program: RTF escapes of single-byte characters,
' reflection-based property lookups and object dumps, random and unique code generation,
' null-tolerant equality and min/max, enum listings, word wrapping, design-mode detection and a
' check-digit test for Italian VAT numbers (partita IVA). The shared state is a table of RTF
' escapes, built on the first EscapeRtfHexChar call, and a Random kept in a Static local of
' GenerateRandomString. Dumps enter through the public ObjectToString, ArrayToString and
' CollectionToString overloads, which only supply defaults. Two private routines then call each
' other recursively, lowering a depth budget at each step so that nesting stops. Option Compare
' Text makes the =, <, > operators and Select Case on strings and chars in this class
' case-insensitive text comparisons; Equals calls are not affected.
Option Compare Text

Imports System.Globalization
Imports System.Text
Imports System.Reflection
Imports System.Security.Cryptography

Namespace Utils

    ''' <summary>
    ''' Every member is Shared and the class keeps no instance state, so nothing depends on creating
    ''' an instance.
    ''' </summary>
    Public Class NetUtil

        ' ---------------------------------------------------------------------------
        Private Shared EscapedRtfHexChar As Hashtable

        ' ---------------------------------------------------------------------------
        Private Shared Sub InitEscapeRtfHexChar()
            ' Fills the escape table by letting a RichTextBox do the encoding. Each character is
            ' placed between two copies of a marker, and the RTF text the control produces between
            ' the markers is kept as that character's escape. The method returns at once when the
            ' table already exists, so the RichTextBox work happens only once.
            Dim rtfContent As String
            Dim Escaped As String

            If EscapedRtfHexChar IsNot Nothing Then Exit Sub

            ' Keys are Integer codes from 1 to 255. Code 0 is never added, so a lookup of Chr(0),
            ' or of any code above 255, finds no entry and yields Nothing.
            EscapedRtfHexChar = New Hashtable
            ' The control is created only to read its Rtf output and is disposed once the loop
            ' ends; the table keeps only strings.
            Dim rtf As New RichTextBox

            'Text inserted in the RichTextBox
            Dim StringDelimiterForISI = " #-_-# ISIInitEscapeRtfHexChar #-_-# "
            ' cicla su tutti i caratteri codificabili
            For i = 1 To &HFF
                ' For codes 1 to &HFF the marker, the character and the marker again form the
                ' whole text, so the RTF header before it and the closing group after it can be
                ' cut away by searching for the marker. Chr maps codes 128 to 255 through the
                ' system ANSI code page, so the escapes for that range depend on that code page.
                rtf.Text = StringDelimiterForISI & Chr(i) & StringDelimiterForISI
                'retrieve formatted RTF
                rtfContent = rtf.Rtf

                'Extract rtf content without header (Ex: {\rtf1\ansi\ansicpg1252\deff0{\fonttbl{\f0 Microsoft Sans Serif;}}\viewkind4\uc1\pard\f0\fs17  ciao }
                Escaped = rtfContent.Substring(rtfContent.IndexOf(StringDelimiterForISI) + StringDelimiterForISI.Length)

                ' The first marker is found with IndexOf and the second with LastIndexOf, so the
                ' slice holds the full encoding even when one character becomes several RTF
                ' characters, such as a backslash escape with hex digits.
                Escaped = Escaped.Substring(0, Escaped.LastIndexOf(StringDelimiterForISI))

                ' Keys are boxed Integers. EscapeRtfHexChar looks them up with Asc, which also
                ' returns Integer; a key of another numeric type, such as a boxed Byte, would not
                ' match in a Hashtable.
                EscapedRtfHexChar.Add(i, Escaped)
            Next

            rtf.Dispose()

        End Sub
        ' ---------------------------------------------------------------------------
        Public Shared Function EscapeRtfHexChar(c As Char) As String
            ' The table is built on first use, so callers need no separate initialisation step.
            If EscapedRtfHexChar Is Nothing Then
                InitEscapeRtfHexChar()
            End If
            ' Asc gives the character's code in the current code page. The DirectCast of a missing
            ' entry returns Nothing rather than throwing.
            Return DirectCast(EscapedRtfHexChar(Asc(c)), String)
        End Function
        ' ---------------------------------------------------------------------------
        Public Shared Function ExistProperty(pObjectType As Type, pPropertyName As String) As Boolean
            ' The flag set searches public and non-public, static and instance members with a
            ' case-insensitive name match. FlattenHierarchy adds public and protected static
            ' properties of base types. GetProperty throws AmbiguousMatchException when more than
            ' one property matches, for example "Name" and "NAME" under IgnoreCase, or overloaded
            ' indexers.
            Return pObjectType.GetProperty(pPropertyName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.FlattenHierarchy) IsNot Nothing

        End Function
        ' ---------------------------------------------------------------------------
        Public Shared Function ExistProperty(pObjectInstance As Object, pPropertyName As String) As Boolean
            ' Uses the runtime type of the instance. A Nothing instance fails at GetType with
            ' NullReferenceException.
            Return NetUtil.ExistProperty(pObjectInstance.GetType, pPropertyName)

        End Function
        ' ---------------------------------------------------------------------------
        ''' <summary>
        ''' ritorna il riferimento ad un PropertyInfo, nil se non esiste la proprietà pPropertyName
        ''' il binding utilizzato è ROBUSTISSIMO.. se esiste qualsiasi proprietà omonima in qualsiasi parte della gerarchia di ereditarietà viene tornata.. 
        ''' le chiamate di questa funzione risultano piu veloci di uno statement del tipo:
        ''' SL = GetPropertyInfo(pObjectTypePer_SL, pPropertyName)
        ''' ... = DirectCast(SL.GetValue(pObject_SL, Nothing), String)
        ''' 
        ''' cioè: sezionando il codice in modo da ottenere PropertyInfo una sola volta e utilizzarlo successivamente e più volte è leggermente più lento
        ''' </summary>
        Public Shared Function GetPropertyInfo(pObjectType As Type, pPropertyName As String) As System.Reflection.PropertyInfo
            ' Uses the same flags as ExistProperty, so the two agree on whether a name resolves.
            ' The result is Nothing when no property matches.
            Return pObjectType.GetProperty(pPropertyName, Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.FlattenHierarchy)

        End Function
        ' ---------------------------------------------------------------------------
        ''' <summary>
        ''' genera una stringa casuale a partire dai caratteri 0..9A..Z.
        ''' </summary>
        ''' <param name="pDontUse_0OIL_Chars">sostituisce i caratteri 0, I, J, L con A, H, K, M</param>
        Public Shared Function GenerateRandomString(pLength As Byte, pDontUse_0OIL_Chars As Boolean) As String
            ' Passes False for the pronounceable option, so the crypto-random letters-and-digits
            ' branch below is used.
            Return NetUtil.GenerateRandomString(pLength, pDontUse_0OIL_Chars, False)

        End Function
        ' ---------------------------------------------------------------------------
        Public Shared Function GenerateRandomString(pLength As Byte, pDontUse_0OIL_Chars As Boolean, pGenerateStringaPronunciabile As Boolean) As String
            ' The Static local is created once and reused by every call. Generators created in
            ' quick succession from the clock could otherwise share a seed and return identical
            ' strings.
            Static r As New Random
            ' The pronounceable branch builds a lowercase string that alternates vowels and
            ' consonants. The other branch returns uppercase letters and digits.
            If pGenerateStringaPronunciabile Then
                ' The lambda receives a Char taken from the StringBuilder, converted to String.
                ' Under Option Compare Text the = is already case-insensitive, so the ToLower
                ' calls do not change the result.
                Dim isBufferCharacterAVowel = Function(pChar As String) pChar.ToLower = "a" OrElse pChar.ToLower = "e" OrElse pChar.ToLower = "i" OrElse pChar.ToLower = "o" OrElse pChar.ToLower = "u"

                ' The upper bound of r.Next is exclusive. With the exclusion flag, r.Next(1, 4)
                ' yields 1 to 3, so "o" and "i" are never chosen. Without it, r.Next(1, 6) yields
                ' 1 to 5 and all five vowels are possible. The Select covers every value the call
                ' can return, so the final "X" is never reached.
                Dim GenerateRandomVowel = Function() As String
                                              If pDontUse_0OIL_Chars Then
                                                  Select Case r.Next(1, 4)
                                                      Case 1 : Return "a"
                                                      Case 2 : Return "e"
                                                      Case 3 : Return "u"
                                                  End Select
                                              Else
                                                  Select Case r.Next(1, 6)
                                                      Case 1 : Return "a"
                                                      Case 2 : Return "e"
                                                      Case 3 : Return "u"
                                                      Case 4 : Return "o"
                                                      Case 5 : Return "i"
                                                  End Select
                                              End If
                                              Return "X"
                                          End Function
                ' With the exclusion flag, r.Next(1, 15) yields 1 to 14 and leaves out "l".
                ' Without it, r.Next(1, 16) adds "l" as case 15. The letters h, j, k, w, x and y
                ' are in neither set.
                Dim GenerateRandomConsonant = Function() As String
                                                  If pDontUse_0OIL_Chars Then

                                                      Select Case r.Next(1, 15)
                                                          Case 1 : Return "q"
                                                          Case 2 : Return "r"
                                                          Case 3 : Return "t"
                                                          Case 4 : Return "p"
                                                          Case 5 : Return "s"
                                                          Case 6 : Return "d"
                                                          Case 7 : Return "f"
                                                          Case 8 : Return "g"
                                                          Case 9 : Return "z"
                                                          Case 10 : Return "c"
                                                          Case 11 : Return "v"
                                                          Case 12 : Return "b"
                                                          Case 13 : Return "n"
                                                          Case 14 : Return "m"
                                                      End Select
                                                  Else
                                                      Select Case r.Next(1, 16)
                                                          Case 1 : Return "q"
                                                          Case 2 : Return "r"
                                                          Case 3 : Return "t"
                                                          Case 4 : Return "p"
                                                          Case 5 : Return "s"
                                                          Case 6 : Return "d"
                                                          Case 7 : Return "f"
                                                          Case 8 : Return "g"
                                                          Case 9 : Return "z"
                                                          Case 10 : Return "c"
                                                          Case 11 : Return "v"
                                                          Case 12 : Return "b"
                                                          Case 13 : Return "n"
                                                          Case 14 : Return "m"
                                                          Case 15 : Return "l"
                                                      End Select
                                                  End If
                                                  Return "X"
                                              End Function

                ' The first character is a vowel or a consonant with equal odds, since r.Next(2)
                ' returns 0 or 1.
                Dim RetString As New StringBuilder

                ' genero il primo carattere, che può essere sia una vocale sia una consonante
                If r.Next(2) = 0 Then
                    RetString.Append(GenerateRandomVowel())
                Else
                    RetString.Append(GenerateRandomConsonant())
                End If

                ' One character already exists, so pLength now counts the characters still to add.
                ' For a requested length of 1 it becomes 0 and neither branch below runs. For 2 it
                ' becomes 1 and a single consonant is added.
                pLength = pLength - 1
                If pLength >= 2 Then
                    ' Runs once per remaining character; i is only a counter. After a vowel comes
                    ' a consonant. After a consonant that follows a vowel comes usually a vowel,
                    ' sometimes a second consonant. After two consonants, or after a lone leading
                    ' consonant, comes a vowel. So two vowels never follow each other and three
                    ' consonants never occur in a row.
                    For i = pLength To 1 Step -1
                        ' controlla se l'ultimo char è vocale
                        If isBufferCharacterAVowel(RetString(RetString.Length - 1)) Then
                            ' se l'ultimo char è una vocale allora il prossimo char è necessariamente una consonante
                            RetString.Append(GenerateRandomConsonant())
                        Else
                            ' se l'ultimo char è una consonante allora
                            If (RetString.Length - 2 >= 0) Then
                                ' se il carattere precedente l'ultimo è una vocale allorà vediamo se il prossimo deve essere
                                ' una vocale oppure una consonante. Se la probabilità estratta generata è <=90%
                                ' allora il prossimo sarà una vocale altrimenti sarà una consonante doppia
                                If isBufferCharacterAVowel(RetString(RetString.Length - 2)) Then
                                    ' r.Next(0, 100) returns 0 to 99, and 91 of those 100 values
                                    ' satisfy <= 90. The vowel therefore follows with probability
                                    ' 91/100, and a double consonant such as "ss" with 9/100.
                                    If r.Next(0, 100) <= 90 Then
                                        RetString.Append(GenerateRandomVowel())
                                    Else
                                        RetString.Append(GenerateRandomConsonant())
                                    End If
                                Else
                                    RetString.Append(GenerateRandomVowel())
                                End If
                            Else
                                ' se la stringa è lunga uno o è il primo carattere generato
                                RetString.Append(GenerateRandomVowel())
                            End If
                        End If
                    Next
                ElseIf pLength = 1 Then
                    ' With a requested length of 2 the second character is always a consonant,
                    ' whatever the first was: "e" may become "es" and "t" may become "tp".
                    RetString.Append(GenerateRandomConsonant())

                End If

                ' Only lowercase letters are returned, and the length equals the requested length
                ' for any length of at least 1.
                Return RetString.ToString


            Else
                ' Each output character comes from one cryptographically random byte. The provider
                ' is disposed as soon as the bytes have been read.
                Dim RNG As RNGCryptoServiceProvider = New RNGCryptoServiceProvider()
                Dim buff = New Byte(pLength - 1) {}
                Dim binBuff(pLength - 1) As Char
                RNG.GetBytes(buff)
                RNG.Dispose()
                ' The loop bound is converted back to Byte. For a length of at least 1 it is
                ' simply pLength - 1.
                For i As Integer = 0 To CByte(pLength - 1)
                    Dim ci As Integer
                    ' Bytes 129 to 255 (127 values) become letters through 65 + b Mod 26, and
                    ' bytes 0 to 128 (129 values) become digits through 48 + b Mod 10, so digits
                    ' and letters come up about equally often. For example, byte 200 gives 200 Mod
                    ' 26 = 18 and code 83, "S"; byte 57 gives 7 and code 55, "7".
                    If buff(i) > 128 Then
                        ' caratteri dalla A alla Z
                        ci = 65 + (buff(i) Mod (26))
                    Else
                        ' caratteri dallo 0 al 9
                        ci = 48 + (buff(i) Mod (10))
                    End If
                    ' Codes 48 to 57 and 65 to 90 are the ASCII digits and capitals, which are the
                    ' same in every ANSI code page.
                    binBuff(i) = Chr(ci)

                    ' Replaces "0", "I", "J" and "L" with "A", "H", "K" and "M", so those four
                    ' targets become more frequent. The letter "O" is not in the list and can
                    ' still appear.
                    If pDontUse_0OIL_Chars Then
                        Select Case binBuff(i)
                            Case "0"c : binBuff(i) = "A"c
                            Case "I"c : binBuff(i) = "H"c
                            Case "J"c : binBuff(i) = "K"c
                            Case "L"c : binBuff(i) = "M"c
                        End Select
                    End If

                Next

                ' Builds the result from the Char array; it has exactly pLength characters.
                Return New String(binBuff)

            End If

        End Function

        ' ---------------------------------------------------------------------------
        ''' <summary>
        ''' funzione che genera una stringa casuale (pLength caratteri) verificando 
        ''' che la stringa stessa non esista già in dtExistingString alla Column Chiamata ColumnToCheck
        ''' </summary>
        ''' <param name="length">l'unico parametro dell'univocità è la lunghezza della stringa da generare. più è corta più c'è
        ''' probabilità che questa sia già presente nella data table dtExistingString</param>
        Public Shared Function GenerateRandomUniqueString(length As Byte, DontUse_0OIL_Chars As Boolean, dtExistingString As DataTable, ColumnToCheck As String, addNewStringToDataTable As Boolean) As String
            ' Draws candidates with the two-argument GenerateRandomString, so each one holds only
            ' capitals and digits and can go inside the quoted Select filter without escaping. The
            ' loop repeats until no row matches, with no limit on attempts; length 1 allows at
            ' most 36 distinct values, and fewer with the exclusion flag. DataTable.Select follows
            ' the table's CaseSensitive setting when it compares the strings.
            Dim RND As String

            Do
                RND = GenerateRandomString(length, DontUse_0OIL_Chars)
            Loop While (dtExistingString.Select(ColumnToCheck & " = '" & RND & "'")).Length > 0

            ' Adding the row makes later calls that pass the same table avoid this value too.
            ' Columns other than ColumnToCheck keep their defaults in the new row.
            If addNewStringToDataTable Then
                Dim DrNew As DataRow = dtExistingString.NewRow
                DrNew(ColumnToCheck) = RND
                dtExistingString.Rows.Add(DrNew)
            End If

            Return RND

        End Function
        ' ----------------------------------------------------------------------------
        ''' <summary>
        ''' funzione che genera una stringa casuale (pLength caratteri) verificando 
        ''' che la stringa stessa non esista già ina hashtable htExistingString (si premurerà lei stessa di aggiungerla se addNewStringToHashTable
        ''' </summary>
        ''' <param name="length">l'unico parametro dell'univocità è la lunghezza della stringa da generare. più è corta più c'è
        ''' probabilità che questa sia già presente nella hashtable htExistingString</param>
        ''' <param name="htExistingString">hashtable di stringhe esistenti</param>
        Public Shared Function GenerateRandomUniqueString(length As Byte, DontUse_0OIL_Chars As Boolean, htExistingString As Hashtable, addNewStringToHashTable As Boolean) As String
            ' Hashtable.Contains checks keys with the keys' own Equals and hash codes, so the
            ' match is an exact, case-sensitive string comparison. The same unlimited retry as the
            ' DataTable overload applies.
            Dim RND As String

            Do
                RND = GenerateRandomString(length, DontUse_0OIL_Chars)
            Loop While htExistingString.Contains(RND)

            If addNewStringToHashTable Then
                ' The string is stored as a key with a Nothing value. Add cannot fail on a
                ' duplicate here because the loop only ends on a string not yet present.
                htExistingString.Add(RND, Nothing)
            End If

            Return RND

        End Function
        ' ---------------------------------------------------------------------------
        Public Shared Function ObjectToString(pObject As Object) As String
            ' Defaults to no nested expansion (depth 0), no enumeration of arrays or collections
            ' (0) and no extra indentation.
            Return NetUtil.ObjectToString(pObject, 0, 0, 0)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pAnalyzeInnerObjectDeepToThisLevel">indica quante sottoproperties delle properties di 1° livello possono essere
        ''' analizzate dal metodo e di conseguenza trattate in modo particolare: ad es. per il tostring
        ''' </param>
        Public Shared Function ObjectToString(pObject As Object, pAnalyzeInnerObjectDeepToThisLevel As Integer) As String
            Return NetUtil.ObjectToString(pObject, pAnalyzeInnerObjectDeepToThisLevel, 0, 0)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pAnalyzeInnerObjectDeepToThisLevel">indica quante sottoproperties delle properties di 1° livello possono essere
        ''' analizzate dal metodo e di conseguenza trattate in modo particolare: ad es. per il tostring
        ''' </param>
        ''' <param name="pMaxNumberOfEnumeratedElementForArrayOrCollection">Settare a 0 per evitare l'enumerazione di array e collections</param>
        Public Shared Function ObjectToString(pObject As Object, pAnalyzeInnerObjectDeepToThisLevel As Integer, pMaxNumberOfEnumeratedElementForArrayOrCollection As Integer) As String
            Return NetUtil.ObjectToString(pObject, pAnalyzeInnerObjectDeepToThisLevel, pMaxNumberOfEnumeratedElementForArrayOrCollection, 0)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pAnalyzeInnerObjectDeepToThisLevel">indica quante sottoproperties delle properties di 1° livello possono essere
        ''' analizzate dal metodo e di conseguenza trattate in modo particolare: ad es. per il tostring
        ''' </param>
        ''' <param name="pMaxNumberOfEnumeratedElementForArrayOrCollection">Settare a 0 per evitare l'enumerazione di array e collections</param>
        Public Shared Function ObjectToString(pObject As Object, pAnalyzeInnerObjectDeepToThisLevel As Integer, pMaxNumberOfEnumeratedElementForArrayOrCollection As Integer, pIndentationTabLevel As Integer) As String
            ' Reorders the public arguments (object, depth, max elements, indentation) into the
            ' internal order (object, indentation, depth, max elements). It passes True for
            ' exclusion, so the top-level dump omits members that
            ' utilsaltre.IsNullOrNothingOrEmptyString flags.
            Return NetUtil.ObjectToStringInternal(pObject, pIndentationTabLevel, pAnalyzeInnerObjectDeepToThisLevel, pMaxNumberOfEnumeratedElementForArrayOrCollection, True)

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable) As String
            ' The whole enumerable is copied into an Object array before formatting, so every
            ' element is enumerated even when a small maximum is passed to a later overload. -1
            ' means list all elements.
            Return ArrayToString(CollectionToArray(pCollection), -1, False, 0, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable, pGenerateSingleLineString As Boolean) As String
            Return ArrayToString(CollectionToArray(pCollection), -1, False, 0, 0, pGenerateSingleLineString)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable, pMaxNumberOfEnumeratedElement As Integer) As String
            ' A maximum of 0 leaves only the count header in the multi-line form, because the
            ' element loop then ends at index -1.
            Return ArrayToString(CollectionToArray(pCollection), pMaxNumberOfEnumeratedElement, False, 0, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable, pMaxNumberOfEnumeratedElement As Integer, pGenerateSingleLineString As Boolean) As String
            Return ArrayToString(CollectionToArray(pCollection), pMaxNumberOfEnumeratedElement, False, 0, 0, pGenerateSingleLineString)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable, pMaxNumberOfEnumeratedElement As Integer, pAnalyzeInnerObject As Boolean, pAnalyzeInnerObjectDeepToThisLevel As Integer) As String
            Return ArrayToString(CollectionToArray(pCollection), pMaxNumberOfEnumeratedElement, pAnalyzeInnerObject, pAnalyzeInnerObjectDeepToThisLevel, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function CollectionToString(pCollection As System.Collections.IEnumerable, pMaxNumberOfEnumeratedElement As Integer, pAnalyzeInnerObject As Boolean, pAnalyzeInnerObjectDeepToThisLevel As Integer, pIndentationTabLevel As Integer, pGenerateSingleLineString As Boolean) As String
            ' The most complete overload; the shorter ones route here through ArrayToString with
            ' False, 0, 0 and single-line False as defaults.
            Return ArrayToString(CollectionToArray(pCollection), pMaxNumberOfEnumeratedElement, pAnalyzeInnerObject, pAnalyzeInnerObjectDeepToThisLevel, pIndentationTabLevel, pGenerateSingleLineString)

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function ArrayToString(pArray As Object()) As String
            ' Lists every element in multi-line form, each with its index, runtime type and
            ' ToString text.
            Return ArrayToString(pArray, -1, False, 0, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function ArrayToString(pArray As Object(), pGenerateSingleLineString As Boolean) As String
            Return ArrayToString(pArray, -1, False, 0, 0, pGenerateSingleLineString)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function ArrayToString(pArray As Object(), pMaxNumberOfEnumeratedElement As Integer) As String
            Return ArrayToString(pArray, pMaxNumberOfEnumeratedElement, False, 0, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function ArrayToString(pArray As Object(), pMaxNumberOfEnumeratedElement As Integer, pGenerateSingleLineString As Boolean) As String
            Return ArrayToString(pArray, pMaxNumberOfEnumeratedElement, False, 0, 0, pGenerateSingleLineString)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function ArrayToString(pArray As Object(), pMaxNumberOfEnumeratedElement As Integer, pAnalyzeInnerObject As Boolean, pAnalyzeInnerObjectDeepToThisLevel As Integer) As String
            Return ArrayToString(pArray, pMaxNumberOfEnumeratedElement, pAnalyzeInnerObject, pAnalyzeInnerObjectDeepToThisLevel, 0, False)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Public Shared Function ArrayToString(pArray As Object(), pMaxNumberOfEnumeratedElement As Integer, pAnalyzeInnerObject As Boolean, pAnalyzeInnerObjectDeepToThisLevel As Integer, pIndentationTabLevel As Integer, pGenerateSingleLineString As Boolean) As String
            ' Only reorders the arguments for the private routine, which ObjectToStringInternal
            ' also calls directly when it meets array or collection members.
            Return NetUtil.ArrayToStringInternal(pArray, pGenerateSingleLineString, pIndentationTabLevel, pMaxNumberOfEnumeratedElement, pAnalyzeInnerObject, pAnalyzeInnerObjectDeepToThisLevel)

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElement">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Private Shared Function ArrayToStringInternal(pArray As Object(), pGenerateSingleLineString As Boolean, pIndentationTabLevel As Integer, pMaxNumberOfEnumeratedElement As Integer, pAnalyzeInnerObject As Boolean, pAnalyzeInnerObjectDeepToThisLevel As Integer) As String
            ' The builder starts at the caller's indentation level. Indent and Unindent below
            ' bracket each nested element dump.
            Dim Sb As New ExtendedStringBuilder With {.IndentationLevel = pIndentationTabLevel}
            Dim i As Integer
            Dim EndForIndex As Integer

            ' Picks the last index to print. -1 selects all elements; any other value is capped at
            ' the array length. For example, a maximum of 3 on 10 items ends at index 2, a maximum
            ' of 20 ends at index 9, and 0 or a negative value other than -1 ends below 0, so no
            ' items are printed.
            If pMaxNumberOfEnumeratedElement = -1 Then
                EndForIndex = pArray.Length - 1
            Else
                If pMaxNumberOfEnumeratedElement < pArray.Length Then
                    EndForIndex = pMaxNumberOfEnumeratedElement - 1
                Else
                    EndForIndex = pArray.Length - 1
                End If
            End If

            If pGenerateSingleLineString = False Then
                ' The count shows the full array length even when fewer items are listed, so a
                ' truncated listing is visible.
                Sb.AppendLine("###) Total item count =" & pArray.Length & "   ")
            End If

            For i = 0 To EndForIndex
                If pGenerateSingleLineString Then
                    ' Single-line mode prints each item's ToString followed by "; ". Here and in
                    ' the multi-line branches a Nothing element raises NullReferenceException, so
                    ' elements must not be Nothing.
                    Sb.Append(pArray(i).ToString & "; ")

                Else
                    ' Nested analysis prints a header with the index and type, then a recursive
                    ' dump indented one level, with one level less of depth. Exclusion is off
                    ' there, so Nothing and empty members are listed. When analysis is requested
                    ' but the depth is already 0, the element produces no output at all.
                    If pAnalyzeInnerObject Then
                        If pAnalyzeInnerObjectDeepToThisLevel > 0 Then
                            Sb.AppendLine("# " & i.ToString & ") " & pArray(i).GetType().FullName)
                            Sb.Indent()
                            Sb.AppendLine(NetUtil.ObjectToStringInternal(pArray(i), 0, pAnalyzeInnerObjectDeepToThisLevel - 1, pMaxNumberOfEnumeratedElement, False))
                            Sb.Unindent()
                        End If
                    Else
                        ' The plain multi-line form is "# i) [Full.Type.Name] text".
                        Sb.AppendLine("# " & i.ToString & ") [" & pArray(i).GetType().FullName & "] " & pArray(i).ToString)
                    End If
                End If
            Next

            ' ControlChars.NewLine is CR plus LF, so removing the last two characters drops only
            ' the trailing line break left by the final AppendLine. Callers can then choose how to
            ' join the result.
            If Sb.ToString.EndsWith(ControlChars.NewLine) Then
                Sb.StringBuilder.Remove(Sb.StringBuilder.Length - 2, 2)
            End If

            Return Sb.ToString()

        End Function
        ' --------------------------------------------------------------------------------
        ''' <param name="pMaxNumberOfEnumeratedElementForArrayOrCollection">Per indicare il numero massimo di elementi da enumerare nel caso in cui pCollection sia un array dimensionale, usare -1 per ottenere tutti gli elementi altrimenti un valore maggiore di 1 per indicarne il massimo numero</param>
        Private Shared Function ObjectToStringInternal(pObject As Object, pIndentationTabLevel As Integer, pAnalyzeInnerObjectDeepToThisLevel As Integer, pMaxNumberOfEnumeratedElementForArrayOrCollection As Integer, pExcludeNothingAndEmptyStringValue As Boolean) As String
            ' Reads every property and field, public and non-public, static and instance, and
            ' collects them as name/value pairs in a SortedList. The output is ordered by key,
            ' with the keys padded to one width so the values line up. Reference-type values are
            ' then expanded recursively while depth remains, and arrays or collections are listed
            ' or counted according to the element maximum.
            Dim pi As PropertyInfo
            Dim fi As FieldInfo
            ' The SortedList orders entries by string key. Property keys ("Name  = ") and field
            ' keys ("Name  (F)  = ") therefore interleave alphabetically instead of forming two
            ' blocks.
            Dim sl As New SortedList
            Dim PropertyName As String
            Dim PropertyValueObject As Object
            Dim V As New ExtendedStringBuilder With {.IndentationLevel = pIndentationTabLevel}
            Dim key As String

            If pObject IsNot Nothing Then
                ' Value types print only their ToString text, with no member listing.
                If pObject.GetType.IsValueType Then
                    V.Append(pObject.ToString)

                Else
                    ' Every reference type takes this path, String included, so a String passed
                    ' directly is dumped as its own properties rather than as its text.
                    V.AppendLine("Object = " & pObject.GetType().FullName)
                    Dim maxKeyLength As Integer = 0

                    For Each pi In pObject.GetType.GetProperties(System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
                        PropertyName = pi.Name & "  = "
                        PropertyValueObject = Nothing
                        Try
                            ' Indexed properties such as a default Item cannot be read without an
                            ' index and throw here. Getter failures come back wrapped in
                            ' TargetInvocationException. Either way the catch stores the message
                            ' as text, so one bad member does not stop the dump.
                            PropertyValueObject = pi.GetValue(pObject, Nothing)

                        Catch ex As Exception
                            PropertyValueObject = "<Exception: " & ex.Message & ">"

                        End Try

                        ' Two properties with the same name would produce the same key, and
                        ' SortedList.Add throws on a duplicate. Suffixes are therefore tried from
                        ' {2} upward until the key is free: a second "Item" becomes "Item  = {2}"
                        ' and a third "Item  = {3}".
                        Dim SomeThingToAdd As Integer = 2

                        While sl.ContainsKey(PropertyName)
                            PropertyName = pi.Name & "  = " & "{" & SomeThingToAdd.ToString() & "}"
                            SomeThingToAdd += 1
                        End While

                        ' With exclusion off, every member is kept. With exclusion on, only
                        ' members that utilsaltre.IsNullOrNothingOrEmptyString does not flag are
                        ' kept; the AndAlso calls that check only when exclusion is on.
                        If (pExcludeNothingAndEmptyStringValue = False) Or (pExcludeNothingAndEmptyStringValue AndAlso Not utilsaltre.IsNullOrNothingOrEmptyString(PropertyValueObject)) Then
                            sl.Add(PropertyName, PropertyValueObject)

                            ' Tracks the widest kept key for the padding. With keys "Id  = " (6
                            ' characters) and "Name  (F)  = " (13), "Id  = " is later padded to
                            ' 13.
                            If PropertyName.ToString.Length > maxKeyLength Then
                                maxKeyLength = PropertyName.Length
                            End If

                        End If

                    Next

                    ' Fields follow the same steps with a "(F)" marker in the key. For static
                    ' fields GetValue ignores the instance argument.
                    For Each fi In pObject.GetType.GetFields(System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
                        PropertyName = fi.Name & "  (F)  = "
                        PropertyValueObject = Nothing
                        Try
                            PropertyValueObject = fi.GetValue(pObject)

                        Catch ex As Exception
                            PropertyValueObject = "<Exception: " & ex.Message & ">"

                        End Try

                        If (pExcludeNothingAndEmptyStringValue = False) Or (pExcludeNothingAndEmptyStringValue AndAlso Not utilsaltre.IsNullOrNothingOrEmptyString(PropertyValueObject)) Then
                            sl.Add(PropertyName, PropertyValueObject)

                            If PropertyName.ToString.Length > maxKeyLength Then
                                maxKeyLength = PropertyName.Length
                            End If

                        End If

                    Next

                    ' Every member line is indented one level under the "Object = " header, and
                    ' the matching Unindent follows the loop.
                    V.Indent()

                    For Each de As DictionaryEntry In sl
                        key = de.Key.ToString.PadRight(maxKeyLength)
                        V.Append(key)
                        PropertyValueObject = de.Value

                        Try
                            ' A Nothing value prints "(nothing)", which can only happen when
                            ' exclusion is off.
                            If PropertyValueObject Is Nothing Then
                                V.Append("(nothing)")

                            Else

                                ' Value types and strings are printed as their text and never
                                ' expanded or enumerated.
                                If PropertyValueObject.GetType.IsValueType OrElse (TypeOf (PropertyValueObject) Is String) Then

                                    V.Append(PropertyValueObject.ToString)

                                Else
                                    ' Other references print their ToString text and full type
                                    ' name, followed by nested content indented one more level.
                                    V.Append(PropertyValueObject.ToString & "  (object " & PropertyValueObject.GetType.FullName & ")")

                                    V.Indent()

                                    ' pAnalyzeInnerObjectDeepToThisLevel indica quante sottoproperties delle properties di 1° livello possono essere
                                    ' analizzate dal metodo e di conseguenza trattate in modo particolare: ad es. per il tostring
                                    If pAnalyzeInnerObjectDeepToThisLevel > 0 Then
                                        ' Depth falls by one at each level, so even an object
                                        ' graph that points back to itself stops after the given
                                        ' number of levels. At depth 1 a nested object is listed
                                        ' with depth 0, and its own reference members show only
                                        ' text and type. The exclusion setting is passed on
                                        ' unchanged.
                                        V.Append(NetUtil.ObjectToStringInternal(PropertyValueObject, 0, pAnalyzeInnerObjectDeepToThisLevel - 1, pMaxNumberOfEnumeratedElementForArrayOrCollection, pExcludeNothingAndEmptyStringValue))
                                    End If

                                    ' Catches arrays and any type that implements IEnumerable,
                                    ' looked up by interface name without regard to case. Strings
                                    ' never reach this test, because they were handled as plain
                                    ' text above.
                                    If PropertyValueObject.GetType.IsArray OrElse (PropertyValueObject.GetType.GetInterface("IEnumerable", True) IsNot Nothing) Then

                                        ' A maximum of 0 prints only a count. -1 lists every item,
                                        ' and a positive value lists at most that many.
                                        If pMaxNumberOfEnumeratedElementForArrayOrCollection <> 0 Then

                                            ' "aprirò" array e collection quando pMaxNumberOfEnumeratedElementFormArrayOrCollection vale -1 oppure > 1

                                            Try
                                                If PropertyValueObject.GetType.IsArray Then
                                                    ' The cast to Object() works for arrays of reference
                                                    ' types through array covariance. An array of a
                                                    ' value type such as Integer() raises
                                                    ' InvalidCastException, which the catch below writes
                                                    ' out as error text. Elements are analysed only when
                                                    ' at least two levels of depth remain here: depth 2
                                                    ' lets ArrayToStringInternal expand each element
                                                    ' with depth 0, while depth 1 prints the plain "# i)
                                                    ' [type] text" lines.
                                                    V.Append(NetUtil.ArrayToStringInternal(CType(PropertyValueObject, Object()), False, 0, pMaxNumberOfEnumeratedElementForArrayOrCollection, pAnalyzeInnerObjectDeepToThisLevel - 1 > 0, pAnalyzeInnerObjectDeepToThisLevel - 1))
                                                ElseIf PropertyValueObject.GetType.GetInterface("IEnumerable", True) IsNot Nothing Then
                                                    ' Collections are copied into an Object array first.
                                                    ' Counting or listing them therefore enumerates the
                                                    ' whole collection, even when only a few items are
                                                    ' printed.
                                                    V.Append(NetUtil.ArrayToStringInternal(NetUtil.CollectionToArray(CType(PropertyValueObject, System.Collections.IEnumerable)), False, 0, pMaxNumberOfEnumeratedElementForArrayOrCollection, pAnalyzeInnerObjectDeepToThisLevel - 1 > 0, pAnalyzeInnerObjectDeepToThisLevel - 1))
                                                Else
                                                    V.Append("<Tipo enumerabile non gestito!>")
                                                End If

                                            Catch ex As Exception
                                                ' The message and stack trace are written into the
                                                ' dump itself, so the remaining members are still
                                                ' listed.
                                                V.Append("ERRORE NELL'ENUMARAZIONE DU UN ARRAY/IENUMERABLE. Errore:" & ex.Message & ControlChars.NewLine & ex.StackTrace)
                                            End Try

                                        Else


                                            Try
                                                If PropertyValueObject.GetType.IsArray Then
                                                    ' In count-only mode an array is counted by Length
                                                    ' after the same cast, so an array of a value type
                                                    ' reaches the catch here as well.
                                                    V.Append("*) Total item count =" & CType(PropertyValueObject, Object()).Length)
                                                ElseIf PropertyValueObject.GetType.GetInterface("IEnumerable", True) IsNot Nothing Then
                                                    V.Append("*) Total item count =" & NetUtil.CollectionToArray(CType(PropertyValueObject, System.Collections.IEnumerable)).Length)
                                                Else
                                                    V.Append("<Tipo enumerabile non gestito!>")
                                                End If

                                            Catch ex As Exception
                                                V.Append("ERRORE NELL'ENUMARAZIONE DU UN ARRAY/IENUMERABLE. Errore:" & ex.Message & ControlChars.NewLine & ex.StackTrace)
                                            End Try

                                        End If
                                    End If

                                    ' Closes the extra indentation opened for this member's nested
                                    ' content.
                                    V.Unindent()
                                End If
                            End If

                        Catch ex As Exception
                            ' Covers failures while formatting a single entry, for example a
                            ' ToString that throws, and prints them in place of the value.
                            V.AppendLine("<Exception: " & ex.Message & ">")
                        End Try

                        ' Ends every entry with a line break, so each member takes its own line or
                        ' block.
                        V.AppendLine("")
                    Next

                    V.Unindent()
                End If

            Else
                ' A Nothing object yields just "(nothing)" and a line break.
                V.AppendLine("(nothing)")
            End If

            Return V.ToString()

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function CollectionToArray(pCollection As System.Collections.IEnumerable) As Object()
            ' Enumerates the whole collection in its enumerator's order into a List and copies it
            ' to an array. An empty collection gives an empty array, and a Nothing collection
            ' fails in the For Each.
            Dim o As Object
            Dim l As New List(Of Object)

            For Each o In pCollection
                l.Add(o)
            Next

            Return l.ToArray

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function CollectionToArray(Of TCollectionType)(pCollection As System.Collections.Generic.IEnumerable(Of TCollectionType)) As TCollectionType()
            ' The generic version keeps the element type, so value-type elements are not boxed
            ' into Object.
            Dim o As TCollectionType
            Dim l As New List(Of TCollectionType)

            For Each o In pCollection
                l.Add(o)
            Next

            Return l.ToArray

        End Function
        ' --------------------------------------------------------------------------------
        Public Shared Function ArrayEquals(pA1() As Object, pA2() As Object) As Boolean
            ' Two Nothing arrays are equal, and Nothing against a non-Nothing array is not.
            ' Otherwise the lengths must match and each pair must satisfy pA1(i).Equals(pA2(i)).
            ' Boxed 1 against boxed 1 and "a" against "a" compare equal, while class instances
            ' without an Equals override compare by reference. A Nothing element in pA1 raises
            ' NullReferenceException.
            If (pA1 IsNot Nothing) AndAlso (pA2 Is Nothing) Then
                Return False

            ElseIf (pA1 Is Nothing) AndAlso (pA2 IsNot Nothing) Then
                Return False

            ElseIf (pA1 IsNot Nothing) AndAlso (pA2 IsNot Nothing) Then

                If pA1.Length <> pA2.Length Then
                    ' Assigning to the function name sets the return value, which End Function
                    ' then returns, so unequal lengths give False.
                    ArrayEquals = False

                Else

                    For i As Integer = 0 To pA1.Length - 1
                        If pA1(i).Equals(pA2(i)) = False Then
                            Return False
                        End If
                    Next

                    Return True

                End If

            Else

                Return True
            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function ObjEquals(ObjA As Object, ObjB As Object) As Boolean
            ' Both Nothing gives True, exactly one Nothing (the Xor) gives False, and otherwise
            ' ObjA.Equals decides. That call is type-sensitive: a boxed Integer 1 and a boxed Long
            ' 1 are not equal.
            If (ObjA Is Nothing) AndAlso (ObjB Is Nothing) Then
                Return True

            ElseIf (ObjA Is Nothing) Xor (ObjB Is Nothing) Then
                Return False

            Else
                Return ObjA.Equals(ObjB)

            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function ObjEquals(ObjA As Object, ObjB As Object, pConsiderNothingEquivalentToDBNull As Boolean) As Boolean
            ' DBNull.Value on either side is first turned into Nothing, so Nothing compared with
            ' DBNull.Value, or DBNull.Value with itself, returns True.
            If pConsiderNothingEquivalentToDBNull Then
                If ObjA IsNot Nothing AndAlso ObjA.Equals(DBNull.Value) Then ObjA = Nothing
                If ObjB IsNot Nothing AndAlso ObjB.Equals(DBNull.Value) Then ObjB = Nothing
            End If

            If (ObjA Is Nothing) AndAlso (ObjB Is Nothing) Then
                Return True

            ElseIf (ObjA Is Nothing) Xor (ObjB Is Nothing) Then
                Return False

            Else
                Return ObjA.Equals(ObjB)

            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function ObjEquals(ObjA As Object, ObjB As Object, pConsiderNothingEquivalentToDBNull As Boolean, pDoCaseINSENSITIVEcompareOnString As Boolean) As Boolean
            If pConsiderNothingEquivalentToDBNull Then
                If ObjA IsNot Nothing AndAlso ObjA.Equals(DBNull.Value) Then ObjA = Nothing
                If ObjB IsNot Nothing AndAlso ObjB.Equals(DBNull.Value) Then ObjB = Nothing
            End If

            If (ObjA Is Nothing) AndAlso (ObjB Is Nothing) Then
                Return True

            ElseIf (ObjA Is Nothing) Xor (ObjB Is Nothing) Then
                Return False

            Else
                ' Only String values are upper-cased, so "abc" and "ABC" both become "ABC" and
                ' compare equal, while a Char or another type is compared unchanged. ToUpper uses
                ' the current culture.
                If pDoCaseINSENSITIVEcompareOnString Then
                    If TypeOf (ObjA) Is String Then
                        ObjA = DirectCast(ObjA, String).ToUpper
                    End If
                    If TypeOf (ObjB) Is String Then
                        ObjB = DirectCast(ObjB, String).ToUpper
                    End If
                End If

                Return ObjA.Equals(ObjB)

            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function ObjEquals(ObjA As Object, ObjB As Object, pConsiderNothingEquivalentToDBNull As Boolean, pDoCaseINSENSITIVEcompareOnString As Boolean, pDoAccentInsensitiveCompareOnString As Boolean) As Boolean
            If pConsiderNothingEquivalentToDBNull Then
                If ObjA IsNot Nothing AndAlso ObjA.Equals(DBNull.Value) Then ObjA = Nothing
                If ObjB IsNot Nothing AndAlso ObjB.Equals(DBNull.Value) Then ObjB = Nothing
            End If

            If (ObjA Is Nothing) AndAlso (ObjB Is Nothing) Then
                Return True

            ElseIf (ObjA Is Nothing) Xor (ObjB Is Nothing) Then
                Return False

            Else
                ' Accents are removed before the case is folded. "Perché" against "PERCHE" becomes
                ' "Perche" and then "PERCHE", which is equal.
                If pDoAccentInsensitiveCompareOnString Then
                    If TypeOf (ObjA) Is String Then
                        ObjA = NetUtil.StripAccent(DirectCast(ObjA, String))
                    End If
                    If TypeOf (ObjB) Is String Then
                        ObjB = NetUtil.StripAccent(DirectCast(ObjB, String))
                    End If
                End If

                If pDoCaseINSENSITIVEcompareOnString Then
                    If TypeOf (ObjA) Is String Then
                        ObjA = DirectCast(ObjA, String).ToUpper
                    End If
                    If TypeOf (ObjB) Is String Then
                        ObjB = DirectCast(ObjB, String).ToUpper
                    End If
                End If

                Return ObjA.Equals(ObjB)

            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function EnumToString(pEnumType As Type) As String
            ' Lists an enum type as a header line plus one "value = name" line per member, with
            ' the value right-aligned to two characters. Enum.GetNames and Enum.GetValues return
            ' members in the same order, so index i pairs each name with its value. For example,
            ' Low = 1 and High = 10 give " 1 = Low" and "10 = High".
            Dim Value As String
            Dim SB As New StringBuilder
            Dim sa() = System.Enum.GetNames(pEnumType)
            Dim st As Array = System.Enum.GetValues(pEnumType)

            SB.AppendLine("Enumeration " & pEnumType.FullName)

            For i = 0 To sa.Length - 1
                ' CInt converts each member to its numeric value. Underlying values outside the
                ' Integer range do not fit this conversion.
                Value = CInt(st.GetValue(i)).ToString

                SB.AppendLine("  " & Value.PadLeft(2) & " = " & sa(i))
            Next

            Return SB.ToString

        End Function
        ' ---------------------------------------------------------------------------------
        ''' <summary>
        ''' Format "key = value" ogni riga da una enumeration passata come istanza
        ''' e.g. NetUtil.EnumToString(PriorityEnum.Low)
        ''' </summary>
        Public Shared Function EnumToString(pEnum As System.Enum) As String
            ' Only the enum's type is used; the particular value passed in does not affect the
            ' listing.
            Return EnumToString(pEnum.GetType)

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function EnumToString(pEnumType As Type, pValue As Integer) As String
            ' Enum.GetName returns Nothing when no member has the given value, for example a
            ' combination of flag values.
            Return [Enum].GetName(pEnumType, pValue)

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function EnumToString(pEnum As System.Enum, pValue As Integer) As String
            ' The enum instance only supplies the type; pValue chooses the member name.
            Return EnumToString(pEnum.GetType, pValue)

        End Function

        ' ---------------------------------------------------------------------------------
        Public Shared Function EnumToDataTable(EnumObject As Type, Optional KeyField As String = "KEY", Optional ValueField As String = "VALUE") As DataTable
            ' Builds a two-column table with an Integer key and a String display text, one row per
            ' enum member. Blank or whitespace column names fall back to "KEY" and "VALUE".
            Dim Dt As DataTable = Nothing
            Dim Dr As DataRow = Nothing

            If KeyField.Trim = String.Empty Then KeyField = "KEY"
            If ValueField.Trim = String.Empty Then ValueField = "VALUE"

            Dt = New DataTable
            Dim dcKEY As New DataColumn(KeyField, GetType(Integer))
            Dt.Columns.Add(dcKEY)

            ' PER ASSICURARMI CHE IL DR.METASSONS() FUNZIONI CORRETTAMENTE, SE NO POSSO AVERE
            ' INCONGRUENZE SQL ANCHE GRAVI TIPO "EID_PagatoreUK = '2302' ANZICHè "EID_PagatoreUK = 2302",
            ' DEVE ESSERE IMPOSSIBILE CHE QUALCUNO INSERISCA UNA CHIAVE CHE NON SIA NUMERICA;
            Dim dcVALUE As New DataColumn(ValueField, GetType(String))
            Dt.Columns.Add(dcVALUE)

            For Each Member In [Enum].GetValues(EnumObject)
                Dr = Dt.NewRow
                Dr.Item(KeyField) = CInt(Member)
                ' Underscores become spaces and StrConv ProperCase capitalises the first letter of
                ' each word and lowercases the rest, so a member named LOW_PRIORITY shows as "Low
                ' Priority".
                Dr.Item(ValueField) = StrConv(Replace(Member.ToString, "_", " "), VbStrConv.ProperCase)
                Dt.Rows.Add(Dr)

            Next

            Return Dt

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function StringWordWrapper(pString As String, pMaxLineLength As Integer) As String
            ' Splits on single spaces and appends every word followed by a space. Once the running
            ' length, spaces included, exceeds the limit, a line break is added after that word,
            ' so a line can run past the limit. With limit 10, "alpha beta gamma" gives "alpha
            ' beta " (11 characters), a line break, then "gamma ". Consecutive spaces give empty
            ' words that each count 1.
            Dim RetString As New StringBuilder
            Dim sa() As String = pString.Split(" "c)
            Dim CurrLineLength As Integer = 0

            For Each word In sa
                RetString.Append(word & " ")
                CurrLineLength += word.Length + 1

                If CurrLineLength > pMaxLineLength Then
                    CurrLineLength = 0
                    RetString.Append(ControlChars.NewLine)
                End If
            Next

            Return RetString.ToString

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function IsInDesignMode(pControl As Control) As Boolean

            ' examine each parent until we
            ' establish that we or we are the
            ' child of a control in design mode
            ' ---------------------------
            Do Until pControl Is Nothing

                '  get the site for the current control
                ' ---------------------------
                Dim aSite As ComponentModel.ISite = pControl.Site

                ' A control with no Site gives no answer about design mode, so the walk moves on
                ' to its parent instead of returning False.
                If Not aSite Is Nothing Then

                    '  if it's in design mode, return '  it
                    ' ---------------------------
                    If aSite.DesignMode Then Return True
                End If

                '  to the next parentCtl => ctl.Parent
                ' ---------------------------
                pControl = pControl.Parent

            Loop

            '  apparently we're not in design mode
            ' ---------------------------
            Return False

        End Function
        ' ---------------------------------------------------------------------------------
        ''' <summary>
        ''' max of 2 integers
        ''' </summary>
        ''' <returns>return pValueA if pValueA>=pValueB, pValueB if pValueA<pValueB</returns>
        Public Shared Function BiggerInt(pValueA As Integer, pValueB As Integer) As Integer
            If pValueA > pValueB Then
                Return pValueA
            Else
                Return pValueB
            End If

        End Function
        ' ---------------------------------------------------------------------------------
        ''' <summary>
        ''' min of 2 integers
        ''' </summary>
        ''' <returns>return pValueA if pValueA<pValueB, pValueB if pValueA>=pValueB</returns>
        Public Shared Function SmallerInt(ByVal pValueA As Integer, ByVal pValueB As Integer) As Integer
            If pValueA < pValueB Then
                Return pValueA
            Else
                Return pValueB
            End If

        End Function
        ' ---------------------------------------------------------------------------------
        Public Shared Function StripAccent(pString As String) As String
            ' Decomposing to FormD splits a letter such as "é" into "e" and a combining accent of
            ' category NonSpacingMark, which the loop then drops. Letters with no decomposition,
            ' such as "ø" or "ß", pass through unchanged, and the result is not recomposed.
            Dim stFormD As String = pString.Normalize(NormalizationForm.FormD)
            Dim sb As New StringBuilder

            For ich As Integer = 0 To stFormD.Length - 1
                Dim uc As UnicodeCategory = CharUnicodeInfo.GetUnicodeCategory(stFormD(ich))
                If Not uc = UnicodeCategory.NonSpacingMark Then
                    sb.Append(stFormD(ich))
                End If
            Next

            Return sb.ToString

        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function CheckPIVA(pPIVA As String) As Boolean
            ' Passes Nothing for the message, and messages are only written when the argument
            ' IsNot Nothing, so this overload never produces message text.
            Return CheckPIVA(pPIVA, Nothing)
        End Function

        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function CheckPIVA(pPIVA As String, ByRef pOutErrorMessage As String) As Boolean
            ' X holds the plain sum of the digits in odd positions (1st, 3rd, … 9th), Y the
            ' adjusted doubles of the digits in even positions (2nd … 10th), k their total and Ris
            ' the expected check digit.
            Dim X, Y, Z As Integer, Dispari As Char, Ris, k As Integer

            ' Surrounding spaces are ignored, but an inner space fails the digit test below. To
            ' receive a message, the caller must pass a non-Nothing string such as "" as
            ' pOutErrorMessage.
            pPIVA = pPIVA.Trim

            'Controllo lunghezza
            If pPIVA = "" Then
                If pOutErrorMessage IsNot Nothing Then pOutErrorMessage = "Non è stata sèpecificata nessuna partita IVA da verificare."
                Return False

            ElseIf Len(pPIVA) <> 11 Then
                ' After trimming, exactly 11 characters are required: ten data digits and the
                ' check digit.
                If pOutErrorMessage IsNot Nothing Then pOutErrorMessage = "La lunghezza della partita IVA non è corretta: la partita IVA dovrebbe essere lunga esattamente 11 caratteri."
                Return False

            End If

            'Controllo se tutti i caratteri sono numerici
            For i = 0 To pPIVA.Length - 1
                ' Any character that is not a digit between "0" and "9" rejects the number before
                ' any arithmetic.
                If pPIVA(i) < "0"c OrElse pPIVA(i) > "9"c Then
                    If pOutErrorMessage IsNot Nothing Then pOutErrorMessage = "La partita IVA contiene dei caratteri non ammessi: la partita IVA dovrebbe contenere solo cifre."
                    Return False
                End If
            Next

            ' Calcolo dell'ULTIMO numero di controllo
            X = 0

            For i As Integer = 0 To 9 Step 2 ' n.b. NON DITE STEP 2 perchè gli elementi vanno da 0 a 9 cioè 10, quindi "i" va da 0 a 8 e quindi il ciclo VIENE ESEGUITO CINQUE VOLTE!!!! 
                ' Adds the digits at indexes 0, 2, 4, 6 and 8 as they are; for "12345678903" that
                ' is 1+3+5+7+9 = 25.
                X += Asc(pPIVA(i)) - Asc("0"c)
            Next i

            Y = 0

            For i As Integer = 1 To 9 Step 2 ' n.b. NON DITE STEP 2 perchè gli elementi vanno da 0 a 9 cioè 10, quindi "i" va da 0 a 8 e quindi il ciclo VIENE ESEGUITO CINQUE VOLTE!!!!
                Dispari = pPIVA(i)
                ' Doubles the digits at indexes 1, 3, 5, 7 and 9; a product above 9 has 9
                ' subtracted, which equals the sum of its two digits (7 gives 14, which becomes
                ' 5). For "12345678903", 2, 4, 6, 8 and 0 give 4+8+3+7+0 = 22.
                Z = 2 * (Asc(Dispari) - Asc("0"c))

                If Z > 9 Then
                    Z = Z - 9
                End If

                Y += Z
            Next i

            k = X + Y

            ' The check digit is whatever brings k up to a multiple of 10; the outer Mod turns 10
            ' into 0. For "12345678903", k = 47 and Ris = (10 - 7) Mod 10 = 3, which matches the
            ' last digit, so that number passes.
            Ris = (10 - (k Mod 10)) Mod 10

            If Ris <> Asc(pPIVA(10)) - Asc("0"c) Then
                If pOutErrorMessage IsNot Nothing Then pOutErrorMessage = "La partita IVA non è valida, il codice di controllo della partita IVA non corrisponde con quello previsto."
                Return False
            End If

            ' On success a supplied message is cleared to "", so callers can reuse the same
            ' variable across calls.
            If pOutErrorMessage IsNot Nothing Then pOutErrorMessage = ""
            Return True

        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function GetPureDate(pDate As DateTime) As DateTime
            ' Returns midnight of the same calendar day. The constructor used sets Kind to
            ' Unspecified, whatever the Kind of the input was.
            Return New DateTime(pDate.Year, pDate.Month, pDate.Day)
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function Max(Of TData)(pVal1 As TData, pVal2 As TData) As TData
            ' If utilsaltre.IsNullOrNothing flags one argument, the other is returned; if it flags
            ' both, pVal1 is returned. Only when both have values does MaxInternal compare them.
            If utilsaltre.IsNullOrNothing(pVal1) Then
                If Not utilsaltre.IsNullOrNothing(pVal2) Then
                    Return pVal2
                Else
                    Return pVal1
                End If
            Else
                If utilsaltre.IsNullOrNothing(pVal2) Then
                    Return pVal1
                Else
                    Return DirectCast(MaxInternal(pVal1, pVal2), TData)
                End If
            End If
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Private Shared Function MaxInternal(pVal1 As Object, pVal2 As Object) As Object
            ' Select Case True runs the first Case whose type test holds for pVal1's runtime type.
            ' pVal2 is cast to the same type, so mixing types (for example Integer and Long with
            ' TData as Object) raises InvalidCastException. Comparisons are strict, so ties return
            ' pVal2: Max(3, 7) gives 7, and Max(5, 5) gives pVal2.
            Select Case True
                Case TypeOf pVal1 Is Integer
                    If DirectCast(pVal1, Integer) > DirectCast(pVal2, Integer) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is DateTime
                    If DateTime.Compare(DirectCast(pVal1, DateTime), DirectCast(pVal2, DateTime)) > 0 Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is String
                    ' Under Option Compare Text the string > is a case-insensitive text
                    ' comparison, so "abc" and "ABC" tie and pVal2 is returned.
                    If DirectCast(pVal1, String) > DirectCast(pVal2, String) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Integer?
                    Dim pVal10 = DirectCast(pVal1, Integer?)
                    Dim pVal20 = DirectCast(pVal2, Integer?)
                    ' pVal1 wins only when both have values and pVal1 is greater; in every other
                    ' case pVal2 is returned.
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is DateTime?
                    Dim pVal10 = DirectCast(pVal1, DateTime?)
                    Dim pVal20 = DirectCast(pVal2, DateTime?)
                    If (DateTime.Compare(pVal10.GetValueOrDefault(), pVal20.GetValueOrDefault()) > 0) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Long
                    If DirectCast(pVal1, Long) > DirectCast(pVal2, Long) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Short
                    If DirectCast(pVal1, Short) > DirectCast(pVal2, Short) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt16
                    If DirectCast(pVal1, UInt16) > DirectCast(pVal2, UInt16) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt32
                    If DirectCast(pVal1, UInt32) > DirectCast(pVal2, UInt32) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt64
                    If DirectCast(pVal1, UInt64) > DirectCast(pVal2, UInt64) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is TimeSpan
                    If DirectCast(pVal1, TimeSpan) > DirectCast(pVal2, TimeSpan) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Short?
                    Dim pVal10 = DirectCast(pVal1, Short?)
                    Dim pVal20 = DirectCast(pVal2, Short?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Long?
                    Dim pVal10 = DirectCast(pVal1, Long?)
                    Dim pVal20 = DirectCast(pVal2, Long?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt16?
                    Dim pVal10 = DirectCast(pVal1, UInt16?)
                    Dim pVal20 = DirectCast(pVal2, UInt16?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt32?
                    Dim pVal10 = DirectCast(pVal1, UInt32?)
                    Dim pVal20 = DirectCast(pVal2, UInt32?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt64?
                    Dim pVal10 = DirectCast(pVal1, UInt64?)
                    Dim pVal20 = DirectCast(pVal2, UInt64?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is TimeSpan?
                    Dim pVal10 = DirectCast(pVal1, TimeSpan?)
                    Dim pVal20 = DirectCast(pVal2, TimeSpan?)
                    If (pVal10.GetValueOrDefault() > pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case Else
                    ' Types not listed, such as Byte, Decimal and Double, end here with an
                    ' exception naming the runtime type.
                    Throw New Exception("DataType non supportato per la funzione di confronto: DataType = " & pVal1.GetType().FullName)
            End Select
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function Min(Of TData)(pVal1 As TData, pVal2 As TData) As TData
            ' Applies the same null handling as Max: a single null side loses, and two nulls
            ' return pVal1.
            If utilsaltre.IsNullOrNothing(pVal1) Then
                If Not utilsaltre.IsNullOrNothing(pVal2) Then
                    Return pVal2
                Else
                    Return pVal1
                End If
            Else
                If utilsaltre.IsNullOrNothing(pVal2) Then
                    Return pVal1
                Else
                    Return DirectCast(MinInternal(pVal1, pVal2), TData)
                End If
            End If
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Private Shared Function MinInternal(pVal1 As Object, pVal2 As Object) As Object
            ' Uses the same type dispatch as MaxInternal with a strict <, so ties again return
            ' pVal2: Min(3, 7) gives 3.
            Select Case True
                Case TypeOf pVal1 Is Integer
                    If DirectCast(pVal1, Integer) < DirectCast(pVal2, Integer) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is DateTime
                    If DateTime.Compare(DirectCast(pVal1, DateTime), DirectCast(pVal2, DateTime)) < 0 Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is String
                    ' Uses the same case-insensitive text comparison as in MaxInternal, so
                    ' case-only differences count as ties.
                    If DirectCast(pVal1, String) < DirectCast(pVal2, String) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Integer?
                    Dim pVal10 = DirectCast(pVal1, Integer?)
                    Dim pVal20 = DirectCast(pVal2, Integer?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is DateTime?
                    Dim pVal10 = DirectCast(pVal1, DateTime?)
                    Dim pVal20 = DirectCast(pVal2, DateTime?)
                    If (DateTime.Compare(pVal10.GetValueOrDefault(), pVal20.GetValueOrDefault()) < 0) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Long
                    If DirectCast(pVal1, Long) < DirectCast(pVal2, Long) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Short
                    If DirectCast(pVal1, Short) < DirectCast(pVal2, Short) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt16
                    If DirectCast(pVal1, UInt16) < DirectCast(pVal2, UInt16) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt32
                    If DirectCast(pVal1, UInt32) < DirectCast(pVal2, UInt32) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt64
                    If DirectCast(pVal1, UInt64) < DirectCast(pVal2, UInt64) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is TimeSpan
                    If DirectCast(pVal1, TimeSpan) < DirectCast(pVal2, TimeSpan) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Short?
                    Dim pVal10 = DirectCast(pVal1, Short?)
                    Dim pVal20 = DirectCast(pVal2, Short?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is Long?
                    Dim pVal10 = DirectCast(pVal1, Long?)
                    Dim pVal20 = DirectCast(pVal2, Long?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt16?
                    Dim pVal10 = DirectCast(pVal1, UInt16?)
                    Dim pVal20 = DirectCast(pVal2, UInt16?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt32?
                    Dim pVal10 = DirectCast(pVal1, UInt32?)
                    Dim pVal20 = DirectCast(pVal2, UInt32?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is UInt64?
                    Dim pVal10 = DirectCast(pVal1, UInt64?)
                    Dim pVal20 = DirectCast(pVal2, UInt64?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case TypeOf pVal1 Is TimeSpan?
                    Dim pVal10 = DirectCast(pVal1, TimeSpan?)
                    Dim pVal20 = DirectCast(pVal2, TimeSpan?)
                    If (pVal10.GetValueOrDefault() < pVal20.GetValueOrDefault()) AndAlso (pVal10.HasValue AndAlso pVal20.HasValue) Then
                        Return pVal1
                    Else
                        Return pVal2
                    End If
                Case Else
                    Throw New Exception("DataType non supportato per la funzione di confronto: DataType = " & pVal1.GetType().FullName)
            End Select
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function GetGenericListInstance(Of T1)(pListElementInstance As T1) As List(Of T1)
            ' Creates List(Of X), where X is the runtime type of the sample argument, then casts
            ' it to List(Of T1). The cast succeeds only when that runtime type is exactly T1; a
            ' String sample with T1 as Object produces a List(Of String) and an
            ' InvalidCastException. A Nothing sample fails at GetType.
            Return DirectCast(Activator.CreateInstance(GetType(List(Of )).MakeGenericType(pListElementInstance.[GetType]())), List(Of T1))
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function GetGenericDictionaryInstance(Of Tkey, Tdata)(pDictionaryKeyElementInstance As Tkey, pDictionaryDataElementInstance As Tdata) As Dictionary(Of Tkey, Tdata)
            ' Applies the same rule to both type arguments: each sample's runtime type must equal
            ' the declared type parameter for the final cast to succeed.
            Return DirectCast(Activator.CreateInstance(GetType(Dictionary(Of ,)).MakeGenericType(pDictionaryKeyElementInstance.[GetType](), pDictionaryDataElementInstance.[GetType]())), Dictionary(Of Tkey, Tdata))
        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function IsDebugCompiled(pAssembly As System.Reflection.Assembly) As Boolean
            ' Looks for the assembly-level DebuggableAttribute and uses its IsJITTrackingEnabled
            ' flag. An assembly without the attribute counts as not debug.
            Dim s_TreatAsDebug = False
            For Each o As Object In pAssembly.GetCustomAttributes(False)
                If TypeOf o Is Diagnostics.DebuggableAttribute Then
                    s_TreatAsDebug = CType(o, Diagnostics.DebuggableAttribute).IsJITTrackingEnabled
                    Exit For
                End If
            Next

            Return s_TreatAsDebug

        End Function
        ' ----------------------------------------------------------------------------------------------------------------
        Public Shared Function IsDebugCompiled() As Boolean
            ' GetCallingAssembly returns the assembly of the method that called IsDebugCompiled,
            ' so the answer describes the caller's assembly, not the one containing NetUtil.
            Return IsDebugCompiled(System.Reflection.Assembly.GetCallingAssembly)

        End Function

    End Class

End Namespace
