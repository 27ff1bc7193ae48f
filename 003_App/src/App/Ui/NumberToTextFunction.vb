' Provides a custom DevExpress spreadsheet function that turns a numeric argument into words built
' from lookup tables. The constructor builds the one-parameter description once, and the metadata
' properties read their values from resources. Evaluate formats the number as text and splits it
' at a separator into integer and fraction digits. It left-pads the integer digits to a fixed
' number of groups, then walks the groups, adding unit, ten and scale words. Last, it appends
' words for the fraction digits and any suffix strings.
Namespace App.Ui
Public NotInheritable Class NumberToTextFunction
    Implements DevExpress.Spreadsheet.Functions.ICustomFunction
    Private Shared sharedText As String
    ''' <summary>
    ''' Built once in the constructor and returned by Parameters, so every call sees the same array.
    ''' </summary>
    Private ReadOnly parameterInfos As DevExpress.Spreadsheet.Functions.ParameterInfo()
    Public Sub New()
        ' The single parameter's type and attributes are stored integers cast to the DevExpress
        ' enums.
        parameterInfos = New DevExpress.Spreadsheet.Functions.ParameterInfo() {New DevExpress.Spreadsheet.Functions.ParameterInfo(CType(ResourceLookup.GetInt32(12416), DevExpress.Spreadsheet.Functions.ParameterType), CType(ResourceLookup.GetInt32(12420), DevExpress.Spreadsheet.Functions.ParameterAttributes))}
    End Sub

    ''' <summary>
    ''' Name and GetName return the same resource string, so the registered name does not vary by
    ''' culture.
    ''' </summary>
    Public ReadOnly Property Name() As String Implements DevExpress.Spreadsheet.Functions.IFunction.Name
        Get
            Return StringResources.GetString(55562)
        End Get
    End Property

    Private ReadOnly Property Parameters() As DevExpress.Spreadsheet.Functions.ParameterInfo() Implements DevExpress.Spreadsheet.Functions.IFunction.Parameters
        Get
            Return parameterInfos
        End Get
    End Property

    Private ReadOnly Property ReturnType() As DevExpress.Spreadsheet.Functions.ParameterType Implements DevExpress.Spreadsheet.Functions.IFunction.ReturnType
        Get
            Return CType(ResourceLookup.GetInt32(12032), DevExpress.Spreadsheet.Functions.ParameterType)
        End Get
    End Property

    ''' <summary>
    ''' Read from resources on each access; any nonzero stored value makes the function volatile.
    ''' </summary>
    Private ReadOnly Property Volatile() As Boolean Implements DevExpress.Spreadsheet.Functions.IFunction.Volatile
        Get
            Return ResourceLookup.GetInt32(12036) <> 0
        End Get
    End Property

    Private Function Evaluate(ByVal parameters As IList(Of DevExpress.Spreadsheet.Functions.ParameterValue), ByVal context As DevExpress.Spreadsheet.Functions.EvaluationContext) As DevExpress.Spreadsheet.Functions.ParameterValue Implements DevExpress.Spreadsheet.Functions.IFunction.Evaluate
        Dim scaleWords As String() = Nothing
        Dim unitWords As String() = Nothing
        Dim tripleText As String = Nothing
        Dim groupCount As Integer = Nothing
        Dim fractionPart As String = Nothing
        Dim integerPart As String = Nothing
        Dim tenWords As String() = Nothing
        Dim formatted As String = Nothing
        Dim amount As Decimal = Nothing
        Dim result As String = Nothing
        Dim lengthBefore As Integer = Nothing
        Dim position As Integer = Nothing
        ' A non-numeric argument yields empty text rather than an error value.
        If Not parameters(ResourceLookup.GetInt32(12040)).IsNumeric Then
            Return ""
        End If
        ' CDec throws an OverflowException for a numeric value outside the Decimal range.
        amount = CDec(parameters(ResourceLookup.GetInt32(12044)).NumericValue)
        ' One character of the formatted text is swapped for another, so the IndexOf searches
        ' below find the separator they look for.
        formatted = amount.ToString(StringResources.GetString(53932)).Replace(ChrW(ResourceLookup.GetInt32(12048)), ChrW(ResourceLookup.GetInt32(12052)))
        ' If the separator is absent, IndexOf returns -1 and Substring throws.
        integerPart = formatted.Substring(ResourceLookup.GetInt32(12056), formatted.IndexOf(ChrW(ResourceLookup.GetInt32(12060))))
        ' Takes a fixed-length slice after the separator, so the format string must give at least
        ' that many digits there.
        fractionPart = formatted.Substring(formatted.IndexOf(ChrW(ResourceLookup.GetInt32(12064))) + ResourceLookup.GetInt32(12068), ResourceLookup.GetInt32(12072))
        result = ""
        ' Index n of unitWords and tenWords holds the word for digit n; index 0 is empty, so a
        ' zero digit adds nothing.
        unitWords = New String() {"", StringResources.GetString(55587), StringResources.GetString(55594), StringResources.GetString(55601), StringResources.GetString(55606), StringResources.GetString(55615), StringResources.GetString(55622), StringResources.GetString(55631), StringResources.GetString(55640), StringResources.GetString(55651)}
        tenWords = New String() {"", StringResources.GetString(55662), StringResources.GetString(55667), StringResources.GetString(55678), StringResources.GetString(55687), StringResources.GetString(55696), StringResources.GetString(55705), StringResources.GetString(55718), StringResources.GetString(55731), StringResources.GetString(55744)}
        ' The last scale entry is empty, so a group mapped to it gets no scale word.
        scaleWords = New String() {StringResources.GetString(55757), StringResources.GetString(55776), StringResources.GetString(55791), StringResources.GetString(55804), StringResources.GetString(55817), ""}
        groupCount = ResourceLookup.GetInt32(12192)
        ' Padding gives every group full width, so the fixed-offset Substring calls stay in range.
        ' PadLeft never truncates, so digits past the padded length are never reached by the loop.
        integerPart = integerPart.PadLeft(groupCount * ResourceLookup.GetInt32(12196), ChrW(ResourceLookup.GetInt32(12200)))
        For position = ResourceLookup.GetInt32(12204) To groupCount * ResourceLookup.GetInt32(12208) - ResourceLookup.GetInt32(12212) Step ResourceLookup.GetInt32(12280)
            tripleText = ""
            ' The first digit is skipped when it equals the compared string; otherwise its unit
            ' word and a connector start the group.
            If integerPart.Substring(position, ResourceLookup.GetInt32(12216)) <> StringResources.GetString(55824) Then
                tripleText = tripleText & unitWords(CInt(integerPart.Substring(position, ResourceLookup.GetInt32(12228)))) & StringResources.GetString(55827)
            End If
            ' One specific result is reduced to the connector alone.
            If tripleText = StringResources.GetString(55834) Then
                tripleText = StringResources.GetString(55827)
            End If
            tripleText &= tenWords(CInt(integerPart.Substring(position + ResourceLookup.GetInt32(12240), ResourceLookup.GetInt32(12244))))
            tripleText &= unitWords(CInt(integerPart.Substring(position + ResourceLookup.GetInt32(12248), ResourceLookup.GetInt32(12252))))
            ' Groups that produced no text get no scale word. The scale index divides position by
            ' a stored double, and CInt rounds that quotient.
            If tripleText <> "" Then
                tripleText &= scaleWords(CInt(position / ResourceLookup.GetDouble(12264)))
            End If
            ' A group equal to this exact string is replaced by the fifth scale word on its own.
            If tripleText = StringResources.GetString(55847) Then
                tripleText = StringResources.GetString(55817)
            End If
            result &= tripleText
        Next
        ' The integer suffix is added only when some integer words were produced.
        If result <> "" Then
            result &= StringResources.GetString(55860)
        End If
        ' Marks where the fraction words begin, so the later check can tell whether any were
        ' added.
        lengthBefore = result.Length
        ' The first fraction digit uses tenWords and the second uses unitWords; each is skipped
        ' when it equals the compared string.
        If fractionPart.Substring(ResourceLookup.GetInt32(12292), ResourceLookup.GetInt32(12296)) <> StringResources.GetString(55824) Then
            result &= tenWords(CInt(fractionPart.Substring(ResourceLookup.GetInt32(12308), ResourceLookup.GetInt32(12312))))
        End If
        If fractionPart.Substring(ResourceLookup.GetInt32(12316), ResourceLookup.GetInt32(12320)) <> StringResources.GetString(55824) Then
            result &= unitWords(CInt(fractionPart.Substring(ResourceLookup.GetInt32(12332), ResourceLookup.GetInt32(12336))))
        End If
        ' The fraction suffix follows only added fraction words. If both the integer and the
        ' fraction parts produce nothing, the result is an empty string.
        If result.Length > lengthBefore Then
            result &= StringResources.GetString(55869)
        Else
            result &= ""
        End If
        Return result
    End Function

    ''' <summary>
    ''' The culture argument is ignored.
    ''' </summary>
    Private Function GetName(ByVal culture As System.Globalization.CultureInfo) As String Implements DevExpress.Spreadsheet.Functions.IFunction.GetName
        Return StringResources.GetString(55562)
    End Function
End Class
End Namespace
