Imports System.IO
Imports System.Text

Partial Public Class PubClass
    ''' <summary>
    ''' The folder of the running program, without a trailing separator.
    ''' </summary>
    Public Shared CurrentDirectory As String = Path.GetDirectoryName(GetType(PubClass).Assembly.Location)

    ''' <summary>
    ''' The five data lists are read once, from the UTF-8 files next to the program, before any form
    ''' uses them. Each line of a file is one element.
    ''' </summary>
    Shared Sub New()
        myBoyGirl = ReadDataFile("BoyGirl.txt")
        myWeek = ReadDataFile("Week.txt")
        myWeekWeightHeight = ReadDataFile("WeekWeightHeight.txt")
        myArrayFoods = ReadDataFile("Foods.txt")
        myArraySports = ReadDataFile("Sports.txt")
    End Sub

    Private Shared Function ReadDataFile(ByVal fileName As String) As String()
        Return File.ReadAllLines(CurrentDirectory & "\" & fileName, Encoding.UTF8)
    End Function

    ''' <summary>
    ''' The first element holds the column names; each later element is one row. Fields are split
    ''' on "§".
    ''' </summary>
    Public Shared Function GetTable(ByVal DataArray() As String) As DataTable
        Dim result As New DataTable
        For Each name As String In DataArray(0).Split("§"c)
            result.Columns.Add(name)
        Next
        For i As Integer = 1 To DataArray.Length - 1
            result.Rows.Add(DataArray(i).Split("§"c))
        Next
        Return result
    End Function

    ''' <summary>
    ''' One text column per name, with the matching width, for the table bound to the grid.
    ''' </summary>
    Public Shared Sub SetDataGridStyle(ByVal grid As DataGrid, ByVal names() As String, ByVal ParamArray widths() As Short)
        Dim style As New DataGridTableStyle
        style.MappingName = CType(grid.DataSource, DataTable).TableName
        For i As Integer = 0 To names.Length - 1
            Dim column As New DataGridTextBoxColumn
            column.MappingName = names(i)
            column.HeaderText = names(i)
            column.Width = widths(i)
            style.GridColumnStyles.Add(column)
        Next
        grid.TableStyles.Clear()
        grid.TableStyles.Add(style)
    End Sub

    ''' <summary>
    ''' The box takes only digits, "." and editing keys.
    ''' </summary>
    Public Shared Sub SetTextBoxAsDigitalInput(ByVal box As TextBox, ByVal text As String)
        AddHandler box.KeyPress, AddressOf DigitalInput_KeyPress
        box.Text = text
    End Sub

    Private Shared Sub DigitalInput_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or e.KeyChar = "."c Or Char.IsControl(e.KeyChar))
    End Sub

    ''' <summary>
    ''' True when the trimmed text is a number from min to max, and a whole number where wholeOnly
    ''' is set; otherwise a message names the field and its range.
    ''' </summary>
    Public Shared Function CheckInput(ByVal name As String, ByVal text As String, ByVal min As Double, ByVal max As Double, ByVal wholeOnly As Boolean) As Boolean
        Dim value As Double
        If Double.TryParse(text.Trim, value) AndAlso value >= min AndAlso value <= max AndAlso Not (wholeOnly AndAlso value <> Math.Floor(value)) Then
            Return True
        End If
        MessageBox.Show(name & "：" & min & "～" & max & "之间的" & IIf(wholeOnly, "整数", "数值") & "！", "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Return False
    End Function

    ''' <summary>
    ''' Moves the undocked controls by one offset so that the block from top to bottom sits in the
    ''' middle of the form's client area.
    ''' </summary>
    Public Shared Sub SetFormLocation(ByVal top As Integer, ByVal bottom As Integer, ByVal form As Form)
        Dim offset As Integer = (form.ClientSize.Height - (bottom - top)) \ 2 - top
        For Each c As Control In form.Controls
            If c.Dock = DockStyle.None Then
                c.Top += offset
            End If
        Next
    End Sub
End Class
