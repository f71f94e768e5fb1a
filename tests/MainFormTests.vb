Imports System.IO
Imports System.Reflection
Imports System.Xml.Linq

' Forms built at once on two threads crash Mono, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainFormTests
    Implements IDisposable

    Private ReadOnly form As New MainForm
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(folder)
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
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().ToList().FirstOrDefault(Function(f) f IsNot form)
                    If dialog Is Nothing Then Return
                    If answer IsNot Nothing Then
                        answer(dialog)
                        answer = Nothing
                    Else
                        shown = CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)?.GetValue(dialog))
                        dialog.Close()
                    End If
                End Sub
            timer.Start()
            item.PerformClick()
        End Using
        Return shown
    End Function

    Private Sub AddColumn(name As String, type As ToolStripItem)
        form.txtColumnName.Text = name
        type.PerformClick()
        form.btnAddToList.PerformClick()
    End Sub

    <Fact>
    Public Sub BuildWritesTheTableAndItsTypedColumns()
        Dim schemaPath = Path.Combine(folder, "orders.xsd")
        form.txtTableName.Text = "orders"
        AddColumn("id", form.IntegerToolStripMenuItem)
        AddColumn("placed", form.DateTimeToolStripMenuItem)
        form.txtSavePath.Text = schemaPath

        Assert.Equal("Operation Succesfully!", ClickThroughDialog(form.btnBuild))

        Dim xs As XNamespace = "http://www.w3.org/2001/XMLSchema"
        Dim table = XDocument.Load(schemaPath).Descendants(xs + "element").Single(Function(e) e.@name = "orders")
        Dim columns = table.Descendants(xs + "element").ToDictionary(Function(e) e.@name, Function(e) e.@type)
        Assert.Equal(New Dictionary(Of String, String) From {{"id", "xs:int"}, {"placed", "xs:dateTime"}}, columns)
    End Sub

    <Fact>
    Public Sub InfoShowsTheAboutBoxAndOkClosesIt()
        Dim about As AboutForm = Nothing
        ClickThroughDialog(form.btnInfo,
            Sub(dialog)
                about = CType(dialog, AboutForm)
                about.btnOK.PerformClick()
            End Sub)

        Assert.Equal(DialogResult.OK, about.DialogResult)
    End Sub

End Class
