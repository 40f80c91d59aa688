' A dialog that loads blind levels from blinds.xml in the application's Stuff folder into a grid
' bound to the "Blind" table, and on OK commits the edits, rewrites the file and calls BlindUp on
' the Holdem form.
Imports System.IO
Imports System.Xml

Public Class Blinds1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.DataGridView1.EndEdit()
        ' And the row, so that a level added with Add new is in its table; the grid's empty new row is no level.
        If Me.DataGridView1.CurrentCellAddress.Y <> Me.DataGridView1.NewRowIndex Then Me.BindingSource1.EndEdit()
        Me.DataSet1.AcceptChanges()

        Dim fileName As String = My.Application.Info.DirectoryPath + "\Stuff\blinds.xml"
        ' FileMode.Create truncates any existing file, so the whole data set replaces the old
        ' contents.
        Dim fs As New FileStream(fileName, FileMode.Create)
        Dim writer As New XmlTextWriter(fs, System.Text.Encoding.Unicode)
        ' WriteSchema stores the schema with the data, so ReadXml in Load rebuilds the tables with
        ' their column types.
        DataSet1.WriteXml(writer, XmlWriteMode.WriteSchema)
        writer.Close()
        My.Forms.Holdem.BlindUp()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Blinds1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim fileName As String = My.Application.Info.DirectoryPath + "\Stuff\blinds.xml"
        DataSet1.ReadXml(fileName)
        ' Set after ReadXml, because the "Blind" table exists only once the file has been read.
        BindingSource1.DataMember = "Blind"
        DataGridView1.DataSource = BindingSource1
    End Sub

End Class
