' Stand-in for the statistics engine's Processor, which no registry serves and which is a whole
' host program. It hands each command to Debian's pspp, with the active file opened first, and
' reads pspp's tables and charts back: every figure comes from pspp's run on the user's file.
' OMS is its own: the tables between OMS ... XMLWORKSPACE='name' and OMSEND become an XML
' document under that name, shaped so that the program's XPath queries find their cells.
Namespace SPSS.BackendAPI.Controller
    Public Class Processor
        Private ReadOnly pspp As String = "pspp"
        Private getFile As String
        Private variables As New List(Of String())
        Private dictionary As String()
        Private ReadOnly workspaces As New Dictionary(Of String, XmlDocument)
        Private omsName, chartDir As String
        Private omsDoc As XmlDocument
        Private chartCount As Integer

        Public Sub New()
        End Sub

        Public Sub New(ByVal spssDir As String)
            If File.Exists(Path.Combine(spssDir, "pspp")) Then pspp = Path.Combine(spssDir, "pspp")
        End Sub

        Public Sub Submit(ByVal commands As Array)
            For Each command As String In commands
                Submit(command)
            Next
        End Sub

        Public Sub Submit(ByVal command As String)
            command = command.Trim()
            Dim keyword As String = command.ToUpperInvariant()
            If keyword.StartsWith("GET FILE") Then
                getFile = command
                variables.Clear()
                For Each table In Run("DISPLAY DICTIONARY.")
                    If table.Key = "Variables" Then
                        dictionary = table.Value(0)
                        variables = table.Value.Skip(1).ToList()
                    End If
                Next
            ElseIf keyword.StartsWith("OMS ") Then
                Dim m As Match = Regex.Match(command, "XMLWORKSPACE\s*=\s*'([^']*)'", RegexOptions.IgnoreCase)
                If m.Success Then
                    omsName = m.Groups(1).Value
                    omsDoc = New XmlDocument()
                    omsDoc.AppendChild(omsDoc.CreateElement("outputTree"))
                End If
                m = Regex.Match(command, "OUTFILE\s*=\s*'([^']*)'", RegexOptions.IgnoreCase)
                If m.Success Then
                    chartDir = Path.Combine(Path.GetDirectoryName(m.Groups(1).Value), Path.GetFileNameWithoutExtension(m.Groups(1).Value) & "_files")
                    chartCount = 0
                End If
            ElseIf keyword.StartsWith("OMSEND") Then
                If omsDoc IsNot Nothing Then workspaces(omsName) = omsDoc
                omsDoc = Nothing
                chartDir = Nothing
            ElseIf omsDoc IsNot Nothing Then
                Dim tables = Run(command)
                For Each table In tables
                    Dim element As XmlElement = omsDoc.DocumentElement.AppendChild(PivotTable(table.Key, table.Value))
                    ' pspp gives a string variable no Statistics table: its N comes from the frequency table.
                    If element.GetAttribute("subType") = "Frequencies" AndAlso Not tables.Exists(Function(t) t.Key = "Statistics") Then
                        Dim count = Function(group As String) element.CreateNavigator().Evaluate("sum(group[@text='" & group & "']//category[@text='Frequency']/cell/@text)").ToString()
                        omsDoc.DocumentElement.AppendChild(PivotTable("Statistics", New List(Of String()) From {({"", "", "Value"}), ({"N", "Valid", count("Valid")}), ({"", "Missing", count("Missing")})}))
                    End If
                Next
            Else
                Run(command)
            End If
        End Sub

        ''' <summary>Runs pspp on the active file and the command; returns its tables by title and
        ''' writes its charts as JPEG into the OMS chart folder, if one is open.</summary>
        Private Function Run(ByVal command As String) As List(Of KeyValuePair(Of String, List(Of String())))
            Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Dim tables As New List(Of KeyValuePair(Of String, List(Of String())))
            Directory.CreateDirectory(dir)
            Try
                File.WriteAllText(Path.Combine(dir, "run.sps"), getFile & vbLf & command & vbLf)
                Dim start As New ProcessStartInfo(pspp, "run.sps -o out.csv -o out.html") With {.WorkingDirectory = dir, .UseShellExecute = False, .RedirectStandardOutput = True}
                Using engine As Process = Process.Start(start)
                    engine.StandardOutput.ReadToEnd()
                    engine.WaitForExit()
                End Using
                For Each block As String In File.ReadAllText(Path.Combine(dir, "out.csv")).Replace(vbCr, "").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    If Not block.StartsWith("Table: ") Then Continue For
                    Dim rows As New List(Of String())
                    Using parser As New FileIO.TextFieldParser(New StringReader(block.Substring(block.IndexOf(vbLf) + 1)))
                        parser.SetDelimiters(",")
                        parser.TrimWhiteSpace = False
                        Do Until parser.EndOfData
                            rows.Add(parser.ReadFields())
                        Loop
                    End Using
                    tables.Add(New KeyValuePair(Of String, List(Of String()))(block.Substring(7, block.IndexOf(vbLf) - 7), rows))
                Next
                Dim chart As Integer = 1
                Do While chartDir IsNot Nothing AndAlso File.Exists(Path.Combine(dir, "out-" & chart & ".png"))
                    Directory.CreateDirectory(chartDir)
                    Using picture As Image = Image.FromFile(Path.Combine(dir, "out-" & chart & ".png"))
                        picture.Save(Path.Combine(chartDir, chartCount.ToString("000") & ".jpg"), Imaging.ImageFormat.Jpeg)
                    End Using
                    chart += 1
                    chartCount += 1
                Loop
            Finally
                Directory.Delete(dir, True)
            End Try
            Return tables
        End Function

        ''' <summary>One pspp table as a pivotTable element. The leading rows with a blank first cell
        ''' are headers; the last of them names the columns, and its blank cells mark the label
        ''' columns. A row's labels nest as groups round a category, which holds a category per
        ''' column with its cell; a blank label before a given one repeats the row above. The value
        ''' categories of a frequency table sit two groups deep within Valid or Missing.</summary>
        Private Function PivotTable(ByVal title As String, ByVal rows As List(Of String())) As XmlElement
            Dim header As Integer = Math.Max(rows.FindIndex(Function(r) r(0) <> ""), 0)
            Dim columns As String() = rows(Math.Max(header - 1, 0))
            Dim labelColumns As Integer = Math.Max(Array.FindIndex(columns, Function(c) c <> ""), 1)
            Dim subType As String = If(columns(Math.Min(labelColumns, columns.Length - 1)) = "Frequency", "Frequencies", title)
            Dim table As XmlElement = omsDoc.CreateElement("pivotTable")
            table.SetAttribute("subType", subType)
            table.SetAttribute("text", title)
            Dim labels(labelColumns - 1) As String
            For Each row As String() In rows.Skip(header)
                Dim last As Integer = Math.Max(Array.FindLastIndex(row, labelColumns - 1, Function(c) c <> ""), 0)
                For c As Integer = 0 To last
                    If row(c) <> "" Then labels(c) = row(c)
                Next
                Dim path As List(Of String) = labels.Take(last + 1).ToList()
                If subType = "Frequencies" AndAlso last > 0 Then path.InsertRange(last, {"", ""})
                Dim parent As XmlElement = table
                For Each label As String In path.Take(path.Count - 1)
                    Dim group As XmlElement = parent.ChildNodes.OfType(Of XmlElement)().LastOrDefault(Function(e) e.Name = "group" AndAlso e.GetAttribute("text") = label)
                    If group Is Nothing Then group = Element(parent, "group", label)
                    parent = group
                Next
                Dim category As XmlElement = Element(parent, "category", path.Last())
                For c As Integer = labelColumns To row.Length - 1
                    If row(c) <> "" Then Element(Element(category, "category", columns(c)), "cell", row(c))
                Next
            Next
            Return table
        End Function

        Private Function Element(ByVal parent As XmlElement, ByVal name As String, ByVal text As String) As XmlElement
            Element = omsDoc.CreateElement(name)
            Element.SetAttribute("text", text)
            parent.AppendChild(Element)
        End Function

        Public Function GetVariableCount() As Integer
            Return variables.Count
        End Function

        Public Function GetVariableName(ByVal index As Integer) As String
            Return Variable(index, "Name")
        End Function

        Public Function GetVariableLabel(ByVal index As Integer) As String
            Return Variable(index, "Label")
        End Function

        Public Function GetVariableMeasurementLevel(ByVal index As Integer) As String
            Return Variable(index, "Measurement Level")
        End Function

        ''' <summary>0 for a numeric variable, the width for a string.</summary>
        Public Function GetVariableType(ByVal index As Integer) As Integer
            Return If(Variable(index, "Print Format").StartsWith("A"), CInt(Variable(index, "Width")), 0)
        End Function

        ''' <summary>A column of the active file's DISPLAY DICTIONARY for the variable at index.</summary>
        Private Function Variable(ByVal index As Integer, ByVal column As String) As String
            Return variables(index)(Array.IndexOf(dictionary, column))
        End Function

        ''' <summary>The values of the nodes that xpath selects from context in the named workspace.</summary>
        Public Function EvaluateXPath(ByVal handle As String, ByVal context As String, ByVal xpath As String) As String()
            Return workspaces(handle).SelectSingleNode(context).SelectNodes(xpath).Cast(Of XmlNode)().Select(Function(n) n.InnerText).ToArray()
        End Function

        Public Sub StopSPSS()
            getFile = Nothing
            variables.Clear()
            workspaces.Clear()
        End Sub
    End Class
End Namespace
