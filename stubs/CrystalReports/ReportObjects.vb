' Stand-in for Crystal Reports' engine (CrystalDecisions.CrystalReports.Engine): the parts of a
' report definition that the code looks up by name: sections, report objects, formula fields.
' They are read from the plain definition format described at the top of ReportDocument.vb.
Imports System.Text.RegularExpressions

Namespace CrystalReports.Engine

    ''' <summary>Items looked up by name (not case-sensitive) or by position, in definition order.</summary>
    Public Class NamedItems(Of T)
        Implements IEnumerable(Of T)

        Private ReadOnly _list As New List(Of T)
        Private ReadOnly _byName As New Dictionary(Of String, T)(StringComparer.OrdinalIgnoreCase)

        Friend Sub Add(ByVal name As String, ByVal item As T)
            _byName.Add(name, item)
            _list.Add(item)
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As T
            Get
                If Not _byName.ContainsKey(name) Then Throw New ArgumentException("The report has no item named """ & name & """.", NameOf(name))
                Return _byName(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return _list(index)
            End Get
        End Property

        Public Function Contains(ByVal name As String) As Boolean
            Return _byName.ContainsKey(name)
        End Function

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _list.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    ''' <summary>A report's layout: its sections, and all its objects by name.</summary>
    Public Class ReportDefinition
        Public ReadOnly Property Sections As New NamedItems(Of Section)
        Public ReadOnly Property ReportObjects As New NamedItems(Of ReportObject)
    End Class

    Public Class Section
        Public Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
        Public ReadOnly Property SectionFormat As New SectionFormat
        Public ReadOnly Property ReportObjects As New NamedItems(Of ReportObject)
    End Class

    Public Class SectionFormat
        ''' <summary>True hides the section's texts.</summary>
        Public Property EnableSuppress As Boolean
    End Class

    ''' <summary>An object placed in a section; positions and sizes are in twips.</summary>
    Public MustInherit Class ReportObject
        Public Property Name As String
        Public Property Left As Integer
        Public Property Width As Integer
        Public Property Height As Integer

        ''' <summary>Makes the object that a definition element (text, field, box, blob) describes.</summary>
        Friend Shared Function FromDefinition(ByVal el As XElement) As ReportObject
            Dim obj As ReportObject
            Select Case el.Name.LocalName
                Case "text" : obj = New TextObject With {.Text = el.Value, .Column = CStr(el.Attribute("column"))}
                Case "field" : obj = New FieldObject With {.Formula = CStr(el.Attribute("formula"))}
                Case "box" : obj = New BoxObject With {.Bottom = If(CType(el.Attribute("bottom"), Integer?), 0)}
                Case "blob" : obj = New BlobFieldObject
                Case Else : Throw New FormatException("Unknown report object <" & el.Name.LocalName & "> in a report definition.")
            End Select
            obj.Name = CStr(el.Attribute("name"))
            obj.Left = If(CType(el.Attribute("left"), Integer?), 0)
            obj.Width = If(CType(el.Attribute("width"), Integer?), 0)
            obj.Height = If(CType(el.Attribute("height"), Integer?), 0)
            Return obj
        End Function
    End Class

    Public Class TextObject
        Inherits ReportObject
        Public Property Text As String
        ''' <summary>The data column this text heads, if any (definition attribute column=).</summary>
        Friend Property Column As String
    End Class

    Public Class FieldObject
        Inherits ReportObject
        ''' <summary>The formula field this field shows, if any (definition attribute formula=).</summary>
        Friend Property Formula As String
    End Class

    Public Class BlobFieldObject
        Inherits FieldObject
    End Class

    Public Class BoxObject
        Inherits ReportObject
        Public Property Bottom As Integer
    End Class

    Public Class DataDefinition
        Public ReadOnly Property FormulaFields As New NamedItems(Of FormulaFieldDefinition)
    End Class

    Public Class FormulaFieldDefinition
        Public Property Name As String
        ''' <summary>The formula, in Crystal's syntax; only the simple forms that ShownText knows are evaluated.</summary>
        Public Property Text As String

        ''' <summary>The text shown: a formula that joins with + quoted strings, chr(n) or chrw(n), totext(CurrentDate) and
        ''' totext(PageNumber + n) shows their value, on the given page; any other formula shows as it is.</summary>
        Friend Function ShownText(Optional ByVal page As Integer = 1) As String
            Dim t As String = If(Text, "").Trim()
            Dim shown As New System.Text.StringBuilder
            For Each term As String In Terms(t, "+"c)
                Dim value As String = Evaluate(term.Trim(), page)
                If value Is Nothing Then Return t
                shown.Append(value)
            Next
            Return shown.ToString()
        End Function

        ''' <summary>The parts of text between the separators that stand outside quotes and parentheses.</summary>
        Private Shared Function Terms(ByVal text As String, ByVal separator As Char) As List(Of String)
            Dim result As New List(Of String)
            Dim quoted As Boolean, depth As Integer, start As Integer
            For i As Integer = 0 To text.Length - 1
                Select Case text(i)
                    Case """"c : quoted = Not quoted
                    Case "("c : If Not quoted Then depth += 1
                    Case ")"c : If Not quoted Then depth -= 1
                    Case separator
                        If Not quoted AndAlso depth = 0 Then result.Add(text.Substring(start, i - start)) : start = i + 1
                End Select
            Next
            result.Add(text.Substring(start))
            Return result
        End Function

        ''' <summary>The value of one term, or Nothing when it is none of the forms ShownText knows.</summary>
        Private Shared Function Evaluate(ByVal term As String, ByVal page As Integer) As String
            Dim m As Match = Regex.Match(term, "^""((?:[^""]|"""")*)""$")
            If m.Success Then Return m.Groups(1).Value.Replace("""""", """")
            m = Regex.Match(term, "^chrw?\(\s*(\d+)\s*\)$", RegexOptions.IgnoreCase)
            ' Crystal breaks the line at chr(13).
            If m.Success Then Return If(m.Groups(1).Value = "13", Environment.NewLine, ChrW(CInt(m.Groups(1).Value)).ToString())
            m = Regex.Match(term, "^totext\((.*?)(,\s*\d+)?\)$", RegexOptions.IgnoreCase)
            If Not m.Success Then Return Nothing
            Dim inner As String = m.Groups(1).Value.Trim().TrimStart("("c).TrimEnd(")"c)
            If inner.Equals("CurrentDate", StringComparison.OrdinalIgnoreCase) Then Return Date.Today.ToShortDateString()
            Dim sum, n As Integer
            For Each part As String In Terms(inner, "+"c).Select(Function(p) p.Trim())
                If part.Equals("PageNumber", StringComparison.OrdinalIgnoreCase) Then
                    sum += page
                ElseIf Integer.TryParse(part, n) Then
                    sum += n
                Else
                    Return Nothing
                End If
            Next
            Return sum.ToString()
        End Function
    End Class
End Namespace
