Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq

' Forms built at once on two threads crash Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance per test, so each test gets a fresh shown form and an empty
''' temporary folder.
''' </summary>
Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New MainForm
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
        ' Showing the form puts it in Application.OpenForms, where ClickThroughDialog tells it
        ' apart from dialogs.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        Directory.Delete(folder, True)
    End Sub

    ' Clicks the item while a timer waits for the dialog that the click opens and hands it to
    ' answer once; a dialog left open is closed, and a message box's text is returned.
    Private Function ClickThroughDialog(item As ToolStripItem, Optional answer As Action(Of Form) = Nothing) As String
        Dim shown As String = Nothing
        ' PerformClick blocks while a modal dialog is open, but the dialog's message loop still
        ' runs these ticks.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Any open form besides the main one is the dialog. Until one appears, the
                    ' tick returns and the next tick tries again.
                    Dim dialog = Application.OpenForms.Cast(Of Form)().ToList().FirstOrDefault(Function(f) f IsNot form)
                    If dialog Is Nothing Then Return
                    If answer IsNot Nothing Then
                        answer(dialog)
                        ' Clearing answer lets a later tick close the dialog if answer left it
                        ' open.
                        answer = Nothing
                    Else
                        ' With no msgbox_text field, the null-conditional gives Nothing, so
                        ' dialogs that are not message boxes return Nothing.
                        shown = CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog))
                        dialog.Close()
                    End If
                End Sub
            ' The timer is started before the click, since a click that opens a modal dialog
            ' returns only after the dialog closes.
            timer.Start()
            item.PerformClick()
        End Using
        Return shown
    End Function

    ''' <summary>
    ''' The type is clicked before adding, so the new entry takes that type.
    ''' </summary>
    Private Sub AddColumn(name As String, type As ToolStripItem)
        form.txtColumnName.Text = name
        type.PerformClick()
        form.btnAddToList.PerformClick()
    End Sub

    <Fact>
    Public Sub BuildWritesTheTableWithEachTypeOfTheDropDown()
        Dim schemaPath = Path.Combine(folder, "orders.xsd")
        form.txtTableName.Text = "orders"
        form.txtColumnName.Text = "untyped"
        ' This column is added with no type chosen and is expected as xs:string.
        form.btnAddToList.PerformClick()
        For Each type As ToolStripItem In form.ToolStripDropDownButton1.DropDownItems
            ' Each drop-down item adds a column named c plus its text; for example, Decimal adds
            ' cDecimal, expected as xs:decimal.
            AddColumn("c" & type.Text, type)
        Next
        form.txtSavePath.Text = schemaPath

        Assert.Equal("Operation Succesfully!", ClickThroughDialog(form.btnBuild))

        Dim xs As XNamespace = "http://www.w3.org/2001/XMLSchema"
        Dim msdata As XNamespace = "urn:schemas-microsoft-com:xml-msdata"
        Dim table = XDocument.Load(schemaPath).Descendants(xs + "element").Single(Function(e) e.@name = "orders")
        ' msdata:DataType wins over type when present, which is how the Image column shows an
        ' assembly-qualified name.
        Dim columns = table.Descendants(xs + "element").ToDictionary(Function(e) e.@name, Function(e) If(e.Attribute(msdata + "DataType")?.Value, e.@type))
        Assert.Equal(New Dictionary(Of String, String) From {
            {"untyped", "xs:string"}, {"cBoolean", "xs:boolean"}, {"cByte", "xs:unsignedByte"},
            {"cDate", "xs:dateTime"}, {"cDateTime", "xs:dateTime"}, {"cDecimal", "xs:decimal"},
            {"cDouble", "xs:double"}, {"cImage", GetType(Drawing.Image).AssemblyQualifiedName},
            {"cInteger", "xs:int"}, {"cSingle", "xs:float"}, {"cString", "xs:string"}}, columns)
    End Sub

    <Fact>
    Public Sub AddToListShowsNameAndTypeAndClearsTheName()
        AddColumn("price", form.DecimalToolStripMenuItem)

        Dim row = form.lstColumns.Items.Cast(Of ListViewItem)().Single()
        Assert.Equal({"price", "Decimal"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
        Assert.Equal("", form.txtColumnName.Text)
    End Sub

    <Fact>
    Public Sub BrowseSavesTheChosenNameAsXsd()
        ' Mono's dialog opens in the last folder it saved, which an earlier run may have deleted.
        form.sfdSchema.InitialDirectory = folder
        ' With or without the extension, the chosen name must end in the same .xsd path.
        For Each chosen In {"orders", "orders.xsd"}
            ClickThroughDialog(form.btnBrowse,
                Sub(dialog)
                    ' The editable combo box is the save dialog's file name box.
                    dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Path.Combine(folder, chosen)
                    dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "Save").PerformClick()
                End Sub)

            Assert.Equal(Path.Combine(folder, "orders.xsd"), form.txtSavePath.Text)
        Next
    End Sub

    <Fact>
    Public Sub BuildRefusesWithoutTableNameColumnsOrSavePathOrWithARepeatedColumn()
        form.txtSavePath.Text = Path.Combine(folder, "orders.xsd")
        AddColumn("id", form.IntegerToolStripMenuItem)
        Assert.Equal("Please set a table name for your project!", ClickThroughDialog(form.btnBuild))

        form.txtTableName.Text = "orders"
        ' The list is cleared so the missing columns are the only fault left.
        form.lstColumns.Items.Clear()
        Assert.Equal("Please add 1 or more columns to the list!", ClickThroughDialog(form.btnBuild))

        AddColumn("id", form.IntegerToolStripMenuItem)
        form.txtSavePath.Clear()
        ' An empty save path is reported as exception text starting with its type name.
        Assert.StartsWith("System.ArgumentException", ClickThroughDialog(form.btnBuild))

        form.txtSavePath.Text = Path.Combine(folder, "orders.xsd")
        ' A second id column, even of another type, is refused as a duplicate.
        AddColumn("id", form.StringToolStripMenuItem)
        Assert.StartsWith("System.Data.DuplicateNameException", ClickThroughDialog(form.btnBuild))
        ' None of the refused builds left a file behind.
        Assert.Empty(Directory.GetFileSystemEntries(folder))
    End Sub

    <Fact>
    Public Sub InfoShowsTheAboutBoxAndOkClosesIt()
        Dim about As AboutForm = Nothing
        ClickThroughDialog(form.btnInfo,
            Sub(dialog)
                about = CType(dialog, AboutForm)
                about.btnOK.PerformClick()
            End Sub)

        ' Clicking OK gives the About box a DialogResult of OK.
        Assert.Equal(DialogResult.OK, about.DialogResult)
    End Sub

End Class
