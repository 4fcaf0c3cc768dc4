' Stand-in for DevExpress (not the real product): the DevExpress.Data types that Tithe uses, and
' CriteriaFilter, which reads the DevExpress criteria text that Tithe writes (grid
' ActiveFilterString, report FilterString) and turns it into a DataView.RowFilter expression.

Imports System.Data
Imports System.Globalization
Imports System.Text

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    ''' <summary>
    ''' Only Custom is declared in this stub. DevExpress's SummaryItemType also offers Sum, Min,
    ''' Max, Count, Average and None, so code that names any of those will not compile against it.
    ''' </summary>
    Public Enum SummaryItemType
        Custom
    End Enum

    Public Enum CustomSummaryProcess
        Start
        Calculate
        Finalize
    End Enum

    ''' <summary>One step of a custom summary: Start, then Calculate once per data row, then Finalize.</summary>
    Public Class CustomSummaryEventArgs
        Inherits EventArgs

        Private ReadOnly _item As Object
        Private ReadOnly _process As CustomSummaryProcess
        Private ReadOnly _fieldValue As Object
        Private ReadOnly _rowHandle As Integer

        Friend Sub New(ByVal item As Object, ByVal process As CustomSummaryProcess, ByVal fieldValue As Object, ByVal rowHandle As Integer, ByVal totalValue As Object)
            _item = item
            _process = process
            _fieldValue = fieldValue
            _rowHandle = rowHandle
            Me.TotalValue = totalValue
        End Sub

        Public ReadOnly Property Item As Object
            Get
                Return _item
            End Get
        End Property

        Public ReadOnly Property SummaryProcess As CustomSummaryProcess
            Get
                Return _process
            End Get
        End Property

        Public ReadOnly Property FieldValue As Object
            Get
                Return _fieldValue
            End Get
        End Property

        Public ReadOnly Property RowHandle As Integer
            Get
                Return _rowHandle
            End Get
        End Property

        ''' <summary>
        ''' TotalValue is the only settable member of these args. DevExpress's
        ''' CustomSummaryEventArgs also carries IsTotalSummary, IsGroupSummary and TotalValueReady,
        ''' and TotalValueReady lets a handler skip the remaining Calculate steps. This stub has
        ''' none of them.
        ''' </summary>
        Public Property TotalValue As Object
    End Class

    Public Delegate Sub CustomSummaryEventHandler(ByVal sender As Object, ByVal e As CustomSummaryEventArgs)

#Region "Criteria tree"

    ''' <summary>A parsed criteria expression.</summary>
    Friend MustInherit Class CriteriaNode
        ''' <summary>The field names this expression reads.</summary>
        Friend MustOverride Sub CollectFields(ByVal fields As List(Of String))
    End Class

    ''' <summary>A field reference ([Name]) or a constant; the operand of a test.</summary>
    Friend Class CriteriaOperand
        Friend FieldName As String
        Friend Value As Object

        Friend ReadOnly Property IsField As Boolean
            Get
                Return FieldName IsNot Nothing
            End Get
        End Property
    End Class

    Friend Class CriteriaGroup
        Inherits CriteriaNode
        Friend IsAnd As Boolean
        Friend ReadOnly Items As New List(Of CriteriaNode)

        Friend Overrides Sub CollectFields(ByVal fields As List(Of String))
            For Each n In Items
                n.CollectFields(fields)
            Next
        End Sub
    End Class

    Friend Class CriteriaNot
        Inherits CriteriaNode
        Friend Inner As CriteriaNode

        Friend Overrides Sub CollectFields(ByVal fields As List(Of String))
            Inner.CollectFields(fields)
        End Sub
    End Class

    ''' <summary>A test: =, &lt;&gt;, &lt;, &lt;=, &gt;, &gt;=, LIKE, IS NULL or IN.</summary>
    Friend Class CriteriaTest
        Inherits CriteriaNode
        Friend Op As String
        Friend Left As CriteriaOperand
        Friend Right As CriteriaOperand
        Friend List As List(Of CriteriaOperand)

        Friend Overrides Sub CollectFields(ByVal fields As List(Of String))
            If Left IsNot Nothing AndAlso Left.IsField Then fields.Add(Left.FieldName)
            If Right IsNot Nothing AndAlso Right.IsField Then fields.Add(Right.FieldName)
        End Sub
    End Class

#End Region

    ''' <summary>
    ''' Reads DevExpress criteria text such as "[LabelName] Like '%w%' Or [City] Like '%w%'",
    ''' "(&lt;old&gt;) AND ([TitherID] = 42)", "() AND (...)", "[DontPrintDonationRpt] &lt;&gt; 'True'" or
    ''' "([NonDeductAmt] &gt; '0.0' or [TitheAmt] &gt; '0.0')". A null field equals nothing and differs
    ''' from every value, as in DevExpress.
    ''' </summary>
    Friend Module CriteriaFilter

        ''' <summary>The criteria as a DataView.RowFilter expression over the columns of table; "" for no filter.</summary>
        Friend Function ToRowFilter(ByVal criteria As String, ByVal table As DataTable) As String
            Dim node As CriteriaNode = Parse(criteria)
            If node Is Nothing Then Return ""
            Return Translate(node, table)
        End Function

#Region "Parsing"

        Private Class Token
            Friend Kind As Char   ' F field, S string, N number, D date, W word, O operator, ( ) ,
            Friend Text As String
        End Class

        Private Function Tokenize(ByVal s As String) As List(Of Token)
            Dim tokens As New List(Of Token)
            Dim i As Integer = 0
            While i < s.Length
                Dim c As Char = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "["c Then
                    Dim j As Integer = s.IndexOf("]"c, i + 1)
                    If j < 0 Then Throw New FormatException("Missing ] in filter: " & s)
                    tokens.Add(New Token With {.Kind = "F"c, .Text = s.Substring(i + 1, j - i - 1)})
                    i = j + 1
                ElseIf c = "'"c Then
                    Dim sb As New StringBuilder
                    i += 1
                    While True
                        If i >= s.Length Then Throw New FormatException("Missing ' in filter: " & s)
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                sb.Append("'"c)
                                i += 2
                            Else
                                i += 1
                                Exit While
                            End If
                        Else
                            sb.Append(s(i))
                            i += 1
                        End If
                    End While
                    tokens.Add(New Token With {.Kind = "S"c, .Text = sb.ToString})
                ElseIf c = "#"c Then
                    Dim j As Integer = s.IndexOf("#"c, i + 1)
                    If j < 0 Then Throw New FormatException("Missing # in filter: " & s)
                    tokens.Add(New Token With {.Kind = "D"c, .Text = s.Substring(i + 1, j - i - 1)})
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    Dim j As Integer = i
                    While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    tokens.Add(New Token With {.Kind = "N"c, .Text = s.Substring(i, j - i)})
                    ' Type suffixes such as 42L or 0.0m change nothing here.
                    While j < s.Length AndAlso Char.IsLetter(s(j))
                        j += 1
                    End While
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Dim j As Integer = i
                    While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    tokens.Add(New Token With {.Kind = "W"c, .Text = s.Substring(i, j - i).ToUpperInvariant})
                    i = j
                ElseIf c = "("c OrElse c = ")"c OrElse c = ","c Then
                    tokens.Add(New Token With {.Kind = c, .Text = c})
                    i += 1
                Else
                    Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    Select Case two
                        Case "<>", "!=", "<=", ">=", "==", "&&", "||"
                            tokens.Add(New Token With {.Kind = "O"c, .Text = two})
                            i += 2
                        Case Else
                            ' Only comparison and logical signs and a minus before a number are
                            ' read here. Anything else, such as +, *, / or a ? parameter, throws
                            ' FormatException, whereas DevExpress criteria text accepts arithmetic
                            ' operators and ? parameters.
                            If "=<>!-".IndexOf(c) < 0 Then Throw New FormatException("Unexpected '" & c & "' in filter: " & s)
                            tokens.Add(New Token With {.Kind = "O"c, .Text = c})
                            i += 1
                    End Select
                End If
            End While
            Return tokens
        End Function

        Private Class Parser
            Private ReadOnly _t As List(Of Token)
            Private _p As Integer

            Friend Sub New(ByVal tokens As List(Of Token))
                _t = tokens
            End Sub

            Friend ReadOnly Property AtEnd As Boolean
                Get
                    Return _p >= _t.Count
                End Get
            End Property

            Private Function Peek(Optional ByVal ahead As Integer = 0) As Token
                If _p + ahead < _t.Count Then Return _t(_p + ahead)
                Return Nothing
            End Function

            Private Function IsWord(ByVal tk As Token, ByVal w As String) As Boolean
                Return tk IsNot Nothing AndAlso tk.Kind = "W"c AndAlso tk.Text = w
            End Function

            Private Function IsOp(ByVal tk As Token, ParamArray ops() As String) As Boolean
                Return tk IsNot Nothing AndAlso tk.Kind = "O"c AndAlso Array.IndexOf(ops, tk.Text) >= 0
            End Function

            Private Sub Expect(ByVal kind As Char)
                Dim tk = Peek()
                If tk Is Nothing OrElse tk.Kind <> kind Then Throw New FormatException("Expected '" & kind & "' in filter")
                _p += 1
            End Sub

            Friend Function ParseOr() As CriteriaNode
                Return ParseGroup(False)
            End Function

            Private Function ParseGroup(ByVal isAnd As Boolean) As CriteriaNode
                Dim g As New CriteriaGroup With {.IsAnd = isAnd}
                Add(g, If(isAnd, ParseNot(), ParseGroup(True)))
                While True
                    Dim tk = Peek()
                    If isAnd AndAlso (IsWord(tk, "AND") OrElse IsOp(tk, "&&")) Then
                        _p += 1
                        Add(g, ParseNot())
                    ElseIf Not isAnd AndAlso (IsWord(tk, "OR") OrElse IsOp(tk, "||")) Then
                        _p += 1
                        Add(g, ParseGroup(True))
                    Else
                        Exit While
                    End If
                End While
                If g.Items.Count = 0 Then Return Nothing
                If g.Items.Count = 1 Then Return g.Items(0)
                Return g
            End Function

            ''' <summary>Adds a part to a group; empty parts go, and a part of the same kind is flattened.</summary>
            Private Sub Add(ByVal g As CriteriaGroup, ByVal n As CriteriaNode)
                If n Is Nothing Then Return
                Dim inner = TryCast(n, CriteriaGroup)
                If inner IsNot Nothing AndAlso inner.IsAnd = g.IsAnd Then
                    g.Items.AddRange(inner.Items)
                Else
                    g.Items.Add(n)
                End If
            End Sub

            Private Function ParseNot() As CriteriaNode
                Dim tk = Peek()
                If IsWord(tk, "NOT") OrElse IsOp(tk, "!") Then
                    _p += 1
                    Dim inner = ParseNot()
                    If inner Is Nothing Then Return Nothing
                    Return New CriteriaNot With {.Inner = inner}
                End If
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As CriteriaNode
                Dim tk = Peek()
                If tk IsNot Nothing AndAlso tk.Kind = "("c Then
                    _p += 1
                    Dim inner As CriteriaNode = Nothing
                    If Peek() IsNot Nothing AndAlso Peek().Kind <> ")"c Then inner = ParseOr()
                    Expect(")"c)
                    Return inner
                End If
                Return ParseTest()
            End Function

            Private Function ParseTest() As CriteriaNode
                ' Only Contains, StartsWith and EndsWith are read as functions, whereas DevExpress
                ' evaluates its full function set. A call such as IsNullOrEmpty([City]) parses
                ' here as a truth test on a field named ISNULLOREMPTY, which leaves the "("
                ' unread, so Parse then throws.
                Dim tk = Peek()
                ' Contains([F], 'x'), StartsWith and EndsWith are LIKE tests.
                If tk IsNot Nothing AndAlso tk.Kind = "W"c AndAlso (tk.Text = "CONTAINS" OrElse tk.Text = "STARTSWITH" OrElse tk.Text = "ENDSWITH") AndAlso Peek(1) IsNot Nothing AndAlso Peek(1).Kind = "("c Then
                    _p += 2
                    Dim f = ParseOperand()
                    Expect(","c)
                    Dim v = ParseOperand()
                    Expect(")"c)
                    Dim text As String = EscapeLike(Convert.ToString(v.Value))
                    Select Case tk.Text
                        Case "CONTAINS" : text = "%" & text & "%"
                        Case "STARTSWITH" : text = text & "%"
                        Case Else : text = "%" & text
                    End Select
                    Return New CriteriaTest With {.Op = "LIKE", .Left = f, .Right = New CriteriaOperand With {.Value = text}}
                End If
                Dim left = ParseOperand()
                tk = Peek()
                If IsOp(tk, "=", "==", "<>", "!=", "<", "<=", ">", ">=") Then
                    _p += 1
                    Dim op As String = tk.Text
                    If op = "==" Then op = "="
                    If op = "!=" Then op = "<>"
                    Return New CriteriaTest With {.Op = op, .Left = left, .Right = ParseOperand()}
                End If
                Dim negate As Boolean = False
                If IsWord(tk, "NOT") AndAlso (IsWord(Peek(1), "LIKE") OrElse IsWord(Peek(1), "IN")) Then
                    negate = True
                    _p += 1
                    tk = Peek()
                End If
                Dim result As CriteriaNode = Nothing
                If IsWord(tk, "LIKE") Then
                    _p += 1
                    result = New CriteriaTest With {.Op = "LIKE", .Left = left, .Right = ParseOperand()}
                ElseIf IsWord(tk, "IN") Then
                    _p += 1
                    Expect("("c)
                    Dim t As New CriteriaTest With {.Op = "IN", .Left = left, .List = New List(Of CriteriaOperand)}
                    t.List.Add(ParseOperand())
                    While Peek() IsNot Nothing AndAlso Peek().Kind = ","c
                        _p += 1
                        t.List.Add(ParseOperand())
                    End While
                    Expect(")"c)
                    result = t
                ElseIf IsWord(tk, "IS") Then
                    _p += 1
                    If IsWord(Peek(), "NOT") Then
                        negate = True
                        _p += 1
                    End If
                    If Not IsWord(Peek(), "NULL") Then Throw New FormatException("Expected NULL in filter")
                    _p += 1
                    result = New CriteriaTest With {.Op = "ISNULL", .Left = left}
                ElseIf IsWord(tk, "BETWEEN") Then
                    _p += 1
                    Expect("("c)
                    Dim lo = ParseOperand()
                    Expect(","c)
                    Dim hi = ParseOperand()
                    Expect(")"c)
                    Dim g As New CriteriaGroup With {.IsAnd = True}
                    g.Items.Add(New CriteriaTest With {.Op = ">=", .Left = left, .Right = lo})
                    g.Items.Add(New CriteriaTest With {.Op = "<=", .Left = left, .Right = hi})
                    result = g
                Else
                    ' A lone field or constant is a truth value.
                    result = New CriteriaTest With {.Op = "=", .Left = left, .Right = New CriteriaOperand With {.Value = True}}
                End If
                If negate Then Return New CriteriaNot With {.Inner = result}
                Return result
            End Function

            Private Function ParseOperand() As CriteriaOperand
                Dim tk = Peek()
                If tk Is Nothing Then Throw New FormatException("Unexpected end of filter")
                _p += 1
                Select Case tk.Kind
                    Case "F"c
                        Return New CriteriaOperand With {.FieldName = tk.Text}
                    Case "S"c
                        Return New CriteriaOperand With {.Value = tk.Text}
                    Case "N"c
                        Return New CriteriaOperand With {.Value = ParseNumber(tk.Text)}
                    Case "D"c
                        Return New CriteriaOperand With {.Value = Date.Parse(tk.Text, CultureInfo.InvariantCulture)}
                    Case "O"c
                        If tk.Text = "-" AndAlso Peek() IsNot Nothing AndAlso Peek().Kind = "N"c Then
                            _p += 1
                            Dim n = ParseNumber(_t(_p - 1).Text)
                            If TypeOf n Is Long Then Return New CriteriaOperand With {.Value = -CLng(n)}
                            Return New CriteriaOperand With {.Value = -CDec(n)}
                        End If
                    Case "W"c
                        Select Case tk.Text
                            Case "TRUE" : Return New CriteriaOperand With {.Value = True}
                            Case "FALSE" : Return New CriteriaOperand With {.Value = False}
                            Case "NULL" : Return New CriteriaOperand With {.Value = Nothing}
                        End Select
                        ' A bare name is a field, as DevExpress reads it.
                        Return New CriteriaOperand With {.FieldName = tk.Text}
                End Select
                Throw New FormatException("Unexpected '" & tk.Text & "' in filter")
            End Function

            Private Shared Function ParseNumber(ByVal text As String) As Object
                Dim l As Long
                If Long.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return l
                Return Decimal.Parse(text, NumberStyles.Float, CultureInfo.InvariantCulture)
            End Function
        End Class

        ''' <summary>The criteria as a tree, or Nothing when it holds no test (blank text or "()").</summary>
        Friend Function Parse(ByVal criteria As String) As CriteriaNode
            ' Malformed text surfaces here as FormatException, while DevExpress's
            ' CriteriaOperator.Parse reports syntax errors with CriteriaParserException. A catch
            ' written for one does not catch the other.
            If String.IsNullOrEmpty(criteria) OrElse criteria.Trim = "" Then Return Nothing
            Dim p As New Parser(Tokenize(criteria))
            Dim node = p.ParseOr()
            If Not p.AtEnd Then Throw New FormatException("Unexpected text in filter: " & criteria)
            Return node
        End Function

        ''' <summary>Escapes the LIKE wildcards % and _ of plain text.</summary>
        Friend Function EscapeLike(ByVal text As String) As String
            Return text.Replace("[", "[[]").Replace("%", "[%]").Replace("_", "[_]")
        End Function

#End Region

#Region "Editing and writing criteria"

        ''' <summary>
        ''' The criteria without the parts that test only this field: the top-level AND parts, or
        ''' the whole criteria when it tests only this field. Nothing when no part is left.
        ''' </summary>
        Friend Function RemoveField(ByVal node As CriteriaNode, ByVal fieldName As String) As CriteriaNode
            If node Is Nothing Then Return Nothing
            Dim g = TryCast(node, CriteriaGroup)
            If g IsNot Nothing AndAlso g.IsAnd Then
                Dim kept As New CriteriaGroup With {.IsAnd = True}
                For Each part In g.Items
                    If Not TestsOnly(part, fieldName) Then kept.Items.Add(part)
                Next
                If kept.Items.Count = 0 Then Return Nothing
                If kept.Items.Count = 1 Then Return kept.Items(0)
                Return kept
            End If
            If TestsOnly(node, fieldName) Then Return Nothing
            Return node
        End Function

        Private Function TestsOnly(ByVal node As CriteriaNode, ByVal fieldName As String) As Boolean
            Dim fields As New List(Of String)
            node.CollectFields(fields)
            If fields.Count = 0 Then Return False
            Return fields.All(Function(f) String.Equals(f, fieldName, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Joins two criteria with AND; either may be Nothing.</summary>
        Friend Function AndAlsoNode(ByVal a As CriteriaNode, ByVal b As CriteriaNode) As CriteriaNode
            If a Is Nothing Then Return b
            If b Is Nothing Then Return a
            Dim g As New CriteriaGroup With {.IsAnd = True}
            For Each n In {a, b}
                Dim inner = TryCast(n, CriteriaGroup)
                If inner IsNot Nothing AndAlso inner.IsAnd Then g.Items.AddRange(inner.Items) Else g.Items.Add(n)
            Next
            Return g
        End Function

        ''' <summary>The criteria written back as DevExpress criteria text; "" for Nothing.</summary>
        Friend Function ToCriteriaString(ByVal node As CriteriaNode) As String
            If node Is Nothing Then Return ""
            Dim g = TryCast(node, CriteriaGroup)
            If g IsNot Nothing Then
                Dim parts As New List(Of String)
                For Each n In g.Items
                    Dim s As String = ToCriteriaString(n)
                    If TypeOf n Is CriteriaGroup Then s = "(" & s & ")"
                    parts.Add(s)
                Next
                Return String.Join(If(g.IsAnd, " And ", " Or "), parts)
            End If
            Dim nt = TryCast(node, CriteriaNot)
            If nt IsNot Nothing Then Return "Not (" & ToCriteriaString(nt.Inner) & ")"
            Dim t = DirectCast(node, CriteriaTest)
            Select Case t.Op
                Case "ISNULL"
                    Return OperandText(t.Left) & " Is Null"
                Case "IN"
                    Return OperandText(t.Left) & " In (" & String.Join(", ", t.List.Select(Function(o) OperandText(o))) & ")"
                Case "LIKE"
                    Return OperandText(t.Left) & " Like " & OperandText(t.Right)
                Case Else
                    Return OperandText(t.Left) & " " & t.Op & " " & OperandText(t.Right)
            End Select
        End Function

        Private Function OperandText(ByVal o As CriteriaOperand) As String
            If o.IsField Then Return "[" & o.FieldName & "]"
            Dim v As Object = o.Value
            If v Is Nothing Then Return "Null"
            If TypeOf v Is String Then Return "'" & CStr(v).Replace("'", "''") & "'"
            If TypeOf v Is Boolean Then Return If(CBool(v), "True", "False")
            If TypeOf v Is Date Then Return "#" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & "#"
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

#End Region

#Region "Translation to RowFilter"

        Private Function Translate(ByVal node As CriteriaNode, ByVal table As DataTable) As String
            Dim g = TryCast(node, CriteriaGroup)
            If g IsNot Nothing Then
                Return "(" & String.Join(If(g.IsAnd, " AND ", " OR "), g.Items.Select(Function(n) Translate(n, table))) & ")"
            End If
            Dim nt = TryCast(node, CriteriaNot)
            If nt IsNot Nothing Then Return "(NOT " & Translate(nt.Inner, table) & ")"
            Dim t = DirectCast(node, CriteriaTest)
            Dim left = t.Left
            Dim right = t.Right
            Dim op As String = t.Op
            ' Constant on the left: turn the test round so the field is on the left.
            If Not left.IsField AndAlso right IsNot Nothing AndAlso right.IsField AndAlso op <> "LIKE" Then
                Dim tmp = left
                left = right
                right = tmp
                Select Case op
                    Case "<" : op = ">"
                    Case ">" : op = "<"
                    Case "<=" : op = ">="
                    Case ">=" : op = "<="
                End Select
            End If
            If Not left.IsField Then
                Return BoolText(EvaluateConstants(op, left, right, t.List))
            End If
            Dim col As DataColumn = If(table IsNot Nothing AndAlso table.Columns.Contains(left.FieldName), table.Columns(left.FieldName), Nothing)
            ' A field the table lacks reads as null.
            If col Is Nothing Then
                Select Case op
                    Case "ISNULL" : Return "(1 = 1)"
                    Case "<>"
                        Return BoolText(right IsNot Nothing AndAlso (right.IsField OrElse right.Value IsNot Nothing))
                    Case "="
                        Return BoolText(right IsNot Nothing AndAlso Not right.IsField AndAlso right.Value Is Nothing)
                    Case Else : Return "(1 = 0)"
                End Select
            End If
            Dim f As String = "[" & col.ColumnName.Replace("\", "\\").Replace("]", "\]") & "]"
            Select Case op
                Case "ISNULL"
                    Return "(" & f & " IS NULL)"
                Case "LIKE"
                    Dim target As String = If(col.DataType Is GetType(String), f, "CONVERT(" & f & ", 'System.String')")
                    Return "(" & f & " IS NOT NULL AND " & LikeText(target, Convert.ToString(right.Value)) & ")"
                Case "IN"
                    Dim items As New List(Of String)
                    For Each o In t.List
                        If Not o.IsField AndAlso o.Value IsNot Nothing Then
                            Dim lit As String = Literal(o.Value, col.DataType)
                            If lit IsNot Nothing Then items.Add(lit)
                        End If
                    Next
                    If items.Count = 0 Then Return "(1 = 0)"
                    Return "(" & f & " IS NOT NULL AND " & f & " IN (" & String.Join(", ", items) & "))"
            End Select
            Dim rightText As String
            If right.IsField Then
                If table Is Nothing OrElse Not table.Columns.Contains(right.FieldName) Then Return BoolText(op = "<>")
                rightText = "[" & table.Columns(right.FieldName).ColumnName.Replace("\", "\\").Replace("]", "\]") & "]"
                Return "(" & f & " " & op & " " & rightText & ")"
            End If
            If right.Value Is Nothing Then
                ' Comparing with null: only = and <> mean something.
                If op = "=" Then Return "(" & f & " IS NULL)"
                If op = "<>" Then Return "(" & f & " IS NOT NULL)"
                Return "(1 = 0)"
            End If
            rightText = Literal(right.Value, col.DataType)
            Dim leftText As String = f
            If rightText Is Nothing Then
                ' The constant does not fit the column's type: compare as text.
                leftText = "CONVERT(" & f & ", 'System.String')"
                rightText = "'" & Convert.ToString(right.Value, CultureInfo.InvariantCulture).Replace("'", "''") & "'"
            End If
            If op = "<>" Then Return "(" & f & " IS NULL OR " & leftText & " <> " & rightText & ")"
            Return "(" & f & " IS NOT NULL AND " & leftText & " " & op & " " & rightText & ")"
        End Function

        Private Function BoolText(ByVal value As Boolean) As String
            Return If(value, "(1 = 1)", "(1 = 0)")
        End Function

        ''' <summary>Compares two constants, for tests with no field in them.</summary>
        Private Function EvaluateConstants(ByVal op As String, ByVal left As CriteriaOperand, ByVal right As CriteriaOperand, ByVal list As List(Of CriteriaOperand)) As Boolean
            Dim a As Object = left.Value
            Select Case op
                Case "ISNULL" : Return a Is Nothing
                Case "IN" : Return list.Any(Function(o) Object.Equals(Convert.ToString(o.Value), Convert.ToString(a)))
                Case "LIKE" : Return a IsNot Nothing AndAlso (Convert.ToString(a) Like Convert.ToString(right.Value).Replace("%", "*").Replace("_", "?"))
            End Select
            Dim b As Object = If(right.IsField, Nothing, right.Value)
            If a Is Nothing OrElse b Is Nothing Then Return If(op = "=", a Is b, op = "<>" AndAlso a IsNot b)
            ' Two constants are compared as their invariant text, ordinally, whereas DevExpress
            ' compares numbers by value. So 10 < 9 holds here, because "10" sorts before "9".
            ' Likewise 2.0 = 2 fails, because the Decimal gives "2.0" and the Long gives "2".
            Dim c As Integer = String.Compare(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.Ordinal)
            Select Case op
                Case "=" : Return c = 0
                Case "<>" : Return c <> 0
                Case "<" : Return c < 0
                Case "<=" : Return c <= 0
                Case ">" : Return c > 0
                Case Else : Return c >= 0
            End Select
        End Function

        ''' <summary>A RowFilter literal of value for a column of type t, or Nothing when it does not fit.</summary>
        Private Function Literal(ByVal value As Object, ByVal t As Type) As String
            Dim inv As CultureInfo = CultureInfo.InvariantCulture
            Try
                If t Is GetType(Boolean) Then
                    If TypeOf value Is Boolean Then Return If(CBool(value), "True", "False")
                    Dim s As String = Convert.ToString(value, inv).Trim
                    If s = "1" Then Return "True"
                    If s = "0" Then Return "False"
                    Return If(Boolean.Parse(s), "True", "False")
                End If
                If t Is GetType(Byte) OrElse t Is GetType(SByte) OrElse t Is GetType(Short) OrElse t Is GetType(UShort) OrElse
                   t Is GetType(Integer) OrElse t Is GetType(UInteger) OrElse t Is GetType(Long) OrElse t Is GetType(ULong) OrElse
                   t Is GetType(Single) OrElse t Is GetType(Double) OrElse t Is GetType(Decimal) Then
                    If TypeOf value Is Boolean Then Return If(CBool(value), "1", "0")
                    If TypeOf value Is String Then
                        Return Decimal.Parse(CStr(value).Trim, NumberStyles.Float, inv).ToString(inv)
                    End If
                    Return Convert.ToDecimal(value, inv).ToString(inv)
                End If
                If t Is GetType(Date) Then
                    Dim d As Date
                    If TypeOf value Is Date Then
                        d = CDate(value)
                    ElseIf Not Date.TryParse(Convert.ToString(value, inv), inv, DateTimeStyles.None, d) AndAlso
                           Not Date.TryParse(Convert.ToString(value), d) Then
                        Return Nothing
                    End If
                    Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss", inv) & "#"
                End If
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return Nothing
            End Try
            Dim text As String
            If TypeOf value Is Boolean Then
                text = If(CBool(value), "True", "False")
            ElseIf TypeOf value Is Date Then
                text = CDate(value).ToString(inv)
            Else
                text = Convert.ToString(value, inv)
            End If
            Return "'" & text.Replace("'", "''") & "'"
        End Function

        ''' <summary>
        ''' A DevExpress LIKE pattern (%, _ and [x] escapes) as RowFilter LIKE tests, which allow
        ''' wildcards only at the two ends: a pattern with a % inside becomes one test per piece.
        ''' </summary>
        Private Function LikeText(ByVal target As String, ByVal pattern As String) As String
            ' Split the pattern at its unescaped % signs, unescaping [x] on the way.
            Dim pieces As New List(Of String)
            Dim sb As New StringBuilder
            Dim i As Integer = 0
            While i < pattern.Length
                Dim c As Char = pattern(i)
                If c = "["c AndAlso i + 2 < pattern.Length AndAlso pattern(i + 2) = "]"c Then
                    sb.Append(pattern(i + 1))
                    i += 3
                ElseIf c = "%"c Then
                    pieces.Add(sb.ToString)
                    sb.Clear()
                    i += 1
                Else
                    sb.Append(c)
                    i += 1
                End If
            End While
            pieces.Add(sb.ToString)
            ' An unescaped _ is passed on unchanged, and RowFilter LIKE has no one-character
            ' wildcard. So 'a_c' matches only the literal text a_c here, while in DevExpress _
            ' stands for any single character.
            If pieces.Count = 1 Then Return target & " LIKE '" & EscapeRowFilterLike(pieces(0)) & "'"
            Dim tests As New List(Of String)
            ' Each piece is tested on its own, with no order kept between the pieces. For example,
            ' '%a%b%' splits into "", "a", "b", "" and gives LIKE '*a*' AND LIKE '*b*'. That
            ' matches 'ba', which DevExpress's Like would not match.
            For k As Integer = 0 To pieces.Count - 1
                If pieces(k) = "" Then Continue For
                Dim p As String = EscapeRowFilterLike(pieces(k))
                If k = 0 Then
                    tests.Add(target & " LIKE '" & p & "*'")
                ElseIf k = pieces.Count - 1 Then
                    tests.Add(target & " LIKE '*" & p & "'")
                Else
                    tests.Add(target & " LIKE '*" & p & "*'")
                End If
            Next
            If tests.Count = 0 Then Return "(1 = 1)"
            Return "(" & String.Join(" AND ", tests) & ")"
        End Function

        Private Function EscapeRowFilterLike(ByVal text As String) As String
            Dim sb As New StringBuilder
            For Each c As Char In text
                Select Case c
                    Case "*"c, "%"c, "["c, "]"c
                        sb.Append("["c).Append(c).Append("]"c)
                    Case "'"c
                        sb.Append("''")
                    Case Else
                        sb.Append(c)
                End Select
            Next
            Return sb.ToString
        End Function

#End Region

    End Module

End Namespace
