' A plain stand-in for the DevExpress XtraReports controls, not the library itself. It keeps what the
' report's designer file sets, and prints each control as plain text in place of the library's renderer.
Namespace DevExpress.XtraReports.UI

    Public Enum VerticalAnchorStyles
        None
        Top
        Bottom
    End Enum

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ' Each bound property name with the data column that fills it. The report's own data source
    ' supplies the rows, so the data source handed to Add is not kept.
    Public Class XRBindingCollection
        Inherits Dictionary(Of String, String)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(propertyName, dataMember)
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforePrint As PrintEventHandler
        Public Event AfterPrint As EventHandler

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property BackColor As Color
        Public Property BorderColor As Color
        Public Property Borders As XtraPrinting.BorderSide
        Public Property Padding As XtraPrinting.PaddingInfo
        Public Property TextAlignment As XtraPrinting.TextAlignment
        Public Property CanGrow As Boolean = True
        Public Property AnchorVertical As VerticalAnchorStyles
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ' The controls inside this one, in the order they were added.
        Protected Friend Overridable ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Controls
            End Get
        End Property

        Public Function FindControl(ByVal name As String, ByVal ignoreCase As Boolean) As XRControl
            For Each child As XRControl In Children
                If String.Compare(child.Name, name, ignoreCase) = 0 Then Return child
                Dim found As XRControl = child.FindControl(name, ignoreCase)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ' Fills each bound property, here and in the controls inside, from the current data row.
        Friend Sub Bind(ByVal row As DataRow)
            For Each binding As KeyValuePair(Of String, String) In DataBindings
                CallByName(Me, binding.Key, CallType.Let, Convert.ToString(row(binding.Value)))
            Next
            For Each child As XRControl In Children
                child.Bind(row)
            Next
        End Sub

        ' Prints the controls inside, then this control's own text, between BeforePrint and AfterPrint.
        Friend Sub Print(ByVal writer As TextWriter)
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
            For Each child As XRControl In Children
                child.Print(writer)
            Next
            WriteText(writer)
            RaiseEvent AfterPrint(Me, EventArgs.Empty)
        End Sub

        Protected Overridable Sub WriteText(ByVal writer As TextWriter)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean

        Protected Overrides Sub WriteText(ByVal writer As TextWriter)
            If Text <> "" Then writer.WriteLine(Text)
        End Sub
    End Class

    ' A cell's text prints in its row's line.
    Public Class XRTableCell
        Inherits XRLabel

        Protected Overrides Sub WriteText(ByVal writer As TextWriter)
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Protected Friend Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Cells
            End Get
        End Property

        ' One line once every cell has printed: the cells' texts joined by a tab. A row of blank cells
        ' writes nothing.
        Protected Overrides Sub WriteText(ByVal writer As TextWriter)
            Dim texts As String() = Cells.Select(Function(cell) cell.Text).ToArray()
            If texts.Any(Function(text) text <> "") Then writer.WriteLine(String.Join(vbTab, texts))
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Protected Friend Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Rows
            End Get
        End Property
    End Class

    Public Class XRRichText
        Inherits XRControl

        ' A control word with its number, a hexadecimal character, an escaped symbol, a line end (which
        ' RTF ignores), or any other character, braces among them.
        Private Shared ReadOnly Tokens As New Regex("\\([a-z]+)(-?\d+)? ?|\\'([0-9a-f]{2})|\\(.)|[\r\n]|(.)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        ' Groups that hold no text: tables, style sheets, document information, and optional ones.
        Private Shared ReadOnly Hidden As String() = {"fonttbl", "colortbl", "stylesheet", "info", "*"}

        Public Property SerializableRtfString As String = ""

        ' Writes the plain text of the RTF: its characters without control words and hidden groups.
        Protected Overrides Sub WriteText(ByVal writer As TextWriter)
            Dim text As New StringBuilder()
            Dim depth As Integer = 0
            Dim hiddenFrom As Integer = Integer.MaxValue
            Dim groupStart As Boolean = False
            For Each token As Match In Tokens.Matches(SerializableRtfString)
                Dim word As String = token.Groups(1).Value & token.Groups(4).Value
                If groupStart AndAlso depth < hiddenFrom AndAlso Hidden.Contains(word) Then hiddenFrom = depth
                groupStart = token.Value = "{"
                If token.Value = "{" Then
                    depth += 1
                ElseIf token.Value = "}" Then
                    If depth = hiddenFrom Then hiddenFrom = Integer.MaxValue
                    depth -= 1
                ElseIf depth >= hiddenFrom Then
                    Continue For
                ElseIf word = "par" OrElse word = "line" Then
                    text.AppendLine()
                ElseIf word = "tab" Then
                    text.Append(vbTab)
                ElseIf token.Groups(3).Success Then
                    text.Append(ChrW(Convert.ToInt32(token.Groups(3).Value, 16)))
                ElseIf token.Groups(4).Success AndAlso "\{}".Contains(token.Groups(4).Value) Then
                    text.Append(token.Groups(4).Value)
                ElseIf token.Groups(5).Success Then
                    text.Append(token.Groups(5).Value)
                End If
            Next
            Dim plain As String = text.ToString().TrimEnd()
            If plain <> "" Then writer.WriteLine(plain)
        End Sub
    End Class

End Namespace
