''' <summary>
''' Builds a one-table XML schema file from a table name, a list of column name and type pairs, and
''' a save path, all entered on this form. Columns reach the list view through btnAddToList, which
''' takes the name box and the type box; the type menu items fill the type box with fixed words.
''' btnBuild checks for a table name and at least one column before calling BuildTableAndSave.
''' BuildTableAndSave turns each list row into a DataSet column, maps its type word through
''' RetriveType, and writes the schema to the chosen path.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtColumnName.CanSelect.Equals(True)
        ' Mono lays out a ToolStripTextBox at its inner TextBox's preferred width (0 while empty)
        ' and ignores the item's Size. The boxes get their designer widths as MinimumSize here,
        ' after the form's auto-scaling, which would widen them past their slots.
        txtTableName.TextBox.MinimumSize = New Size(140, 0)
        txtSavePath.TextBox.MinimumSize = New Size(300, 0)
        txtColumnName.TextBox.MinimumSize = New Size(170, 0)
        txtType.TextBox.MinimumSize = New Size(150, 0)
    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' On Cancel the current path is left as it was.
        If (sfdSchema.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' The dialog's AddExtension is False, so the extension comes only from here: a name
            ' entered as "orders" is saved as "orders.xsd", and one that already ends in .xsd is kept.
            txtSavePath.Text = If(sfdSchema.FileName.EndsWith(".xsd", StringComparison.OrdinalIgnoreCase), sfdSchema.FileName, sfdSchema.FileName & ".xsd")
        End If
    End Sub

    Private Sub btnAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToList.Click
        ' Name and type are taken as typed, so an empty or unrecognised type word still becomes a
        ' String column through RetriveType's fallback.
        Dim ITEM As New ListViewItem(txtColumnName.Text)
        ITEM.SubItems.Add(txtType.Text)
        lstColumns.Items.Add(ITEM)
        ' Clearing and refocusing the name box lets the next column be typed at once, while the
        ' chosen type stays in txtType for reuse.
        txtColumnName.Clear()
        txtColumnName.Focus()
    End Sub

    ''' <summary>
    ''' Each type menu item writes one of the exact words RetriveType tests for, so a column picked
    ''' this way always maps to its matching .NET type.
    ''' </summary>
    Private Sub StringToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StringToolStripMenuItem.Click
        txtType.Text = "String"
    End Sub
    Private Sub BooleanToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BooleanToolStripMenuItem.Click
        txtType.Text = "Boolean"
    End Sub
    Private Sub IntegerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegerToolStripMenuItem.Click
        txtType.Text = "Integer"
    End Sub
    Private Sub ImageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImageToolStripMenuItem.Click
        txtType.Text = "Image"
    End Sub
    Private Sub ByteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ByteToolStripMenuItem.Click
        txtType.Text = "Byte"
    End Sub
    Private Sub DoubleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoubleToolStripMenuItem.Click
        txtType.Text = "Double"
    End Sub
    Private Sub DecimalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecimalToolStripMenuItem.Click
        txtType.Text = "Decimal"
    End Sub
    Private Sub SingleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleToolStripMenuItem.Click
        txtType.Text = "Single"
    End Sub
    Private Sub DateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateToolStripMenuItem.Click
        txtType.Text = "Date"
    End Sub
    Private Sub DateTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimeToolStripMenuItem.Click
        txtType.Text = "DateTime"
    End Sub

    ''' <summary>
    ''' TextLength counts characters, so a name made only of spaces passes. The save path isn't
    ''' checked; an empty path makes WriteXmlSchema throw inside BuildTableAndSave's Try, and its
    ''' Catch shows the error.
    ''' </summary>
    Private Sub btnBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuild.Click
        If (txtTableName.TextLength > 0) Then
            If (lstColumns.Items.Count > 0) Then
                BuildTableAndSave()
            Else
                MsgBox("Please add 1 or more columns to the list!")
            End If
        Else
            MsgBox("Please set a table name for your project!")
        End If

    End Sub

    ''' <summary>
    ''' A new DataSet is built on each call and gets exactly one table, so Tables(0) below is always
    ''' the table named from txtTableName.
    ''' </summary>
    Public Sub BuildTableAndSave()
        Dim ds As New DataSet

        ds.Tables.Add(txtTableName.Text)
        Try
            For Each i As ListViewItem In lstColumns.Items
                ' SubItems(0) holds the column name and SubItems(1) the type text, in the order
                ' btnAddToList adds them. Column names must be unique within the table; Columns.Add
                ' rejects a repeat, and the Catch shows that exception.
                ds.Tables(0).Columns.Add(i.SubItems(0).Text, RetriveType(i.SubItems(1).Text))
            Next

            ' Only the structure is written, with no rows, and a file already at that path is
            ' replaced.
            ds.WriteXmlSchema(txtSavePath.Text)
            MsgBox("Operation Succesfully!")
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' A word that matches no branch, including an empty one, falls through to the String return at
    ''' the end. Date and DateTime both yield System.DateTime, because Date is the Visual Basic
    ''' keyword for that type.
    ''' </summary>
    Public Function RetriveType(ByVal str As String) As Type
        If (str = "String") Then
            Return GetType(String)
        ElseIf (str = "Boolean") Then
            Return GetType(Boolean)
        ElseIf (str = "Integer") Then
            Return GetType(Integer)
        ElseIf (str = "Image") Then
            Return GetType(Image)
        ElseIf (str = "Byte") Then
            Return GetType(Byte)
        ElseIf (str = "Double") Then
            Return GetType(Double)
        ElseIf (str = "Decimal") Then
            Return GetType(Decimal)
        ElseIf (str = "Single") Then
            Return GetType(Single)
        ElseIf (str = "Single") Then
            Return GetType(Single)
        ElseIf (str = "Date") Then
            Return GetType(Date)
        ElseIf (str = "DateTime") Then
            Return GetType(DateTime)
        End If
        Return GetType(String)

    End Function

    Private Sub btnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInfo.Click
        ' ShowDialog doesn't dispose a form when it closes, so the Dispose after it releases each
        ' click's AboutForm.
        Dim fAbout As New AboutForm
        fAbout.ShowDialog(Me)
        fAbout.Dispose()
    End Sub

End Class
