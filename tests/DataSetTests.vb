Imports System.IO
Imports sample

Public Class DataSetTests
    Private ReadOnly ds As New LINKDBDataSet

    Private Function AddReception(id As String) As LINKDBDataSet.tblUKETUKERow
        Dim reception = ds.tblUKETUKE.NewtblUKETUKERow()
        reception.受付ID = id
        reception.遺族名 = "山田"
        ds.tblUKETUKE.AddtblUKETUKERow(reception)
        Return reception
    End Function

    <Fact>
    Public Sub ReceptionIsFoundByKeyAndThroughItsPhoto()
        Dim photo = ds.tblPICT.AddtblPICTRow("R0001", 1, "pict0001.jpg", "正面")
        Dim option1 = ds.tblOPTION.AddtblOPTIONRow("R0001", "1", "花", "2", "3000", "供花")
        Dim reception = AddReception("R0001")
        AddReception("R0002")

        Assert.Same(reception, ds.tblUKETUKE.FindBy受付ID("R0001"))
        Assert.Null(ds.tblUKETUKE.FindBy受付ID("R0003"))
        Assert.Equal({reception}, photo.GettblUKETUKERows())
        Assert.Same(photo, reception.tblPICTRow)
        Assert.Same(option1, reception.tblOPTIONRow)
        Assert.Throws(Of ConstraintException)(Sub() AddReception("R0001"))
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheRowAndTheAction()
        Dim seen As New List(Of String)
        AddHandler ds.tblPICT.tblPICTRowChanged, Sub(sender, e) seen.Add(e.Action.ToString() & " " & e.Row.写真ファイル名)
        AddHandler ds.tblPICT.tblPICTRowDeleting, Sub(sender, e) seen.Add(e.Action.ToString() & " " & e.Row.写真ファイル名)

        Dim photo = ds.tblPICT.AddtblPICTRow("R0001", 1, "a.jpg", Nothing)
        photo.写真ファイル名 = "b.jpg"
        ds.tblPICT.RemovetblPICTRow(photo)

        Assert.Equal({"Add a.jpg", "Change b.jpg", "Delete b.jpg"}, seen)
    End Sub

    <Fact>
    Public Sub NullColumnsAreTypedNulls()
        Dim reception = AddReception("R0001")

        Assert.True(reception.Is受付日時Null())
        Assert.Throws(Of StrongTypingException)(Function() reception.受付日時)
        reception.遺族名 = "山田"
        Assert.False(reception.Is遺族名Null())
        reception.Set遺族名Null()
        Assert.True(reception.Is遺族名Null())
        Assert.Throws(Of StrongTypingException)(Function() reception.遺族名)
    End Sub

    <Fact>
    Public Sub CloneAndXmlKeepTablesKeysAndRelations()
        ds.tblPICT.AddtblPICTRow("R0001", 1, "pict0001.jpg", "正面")
        AddReception("R0001")
        Dim xml As New StringWriter
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New LINKDBDataSet
        read.ReadXml(New StringReader(xml.ToString()))
        Dim copy = CType(ds.Clone(), LINKDBDataSet)

        For Each other In {read, copy}
            Assert.Equal({"tblINF", "tblOPTION", "tblPICT", "tblUKETUKE"}, other.Tables.Cast(Of DataTable).Select(Function(t) t.TableName).OrderBy(Function(n) n))
            Assert.Equal({"受付ID"}, other.tblUKETUKE.PrimaryKey.Select(Function(c) c.ColumnName))
            Assert.Equal(2, other.Relations.Count)
        Next
        Assert.Equal(0, copy.tblUKETUKE.Count)
        Assert.Equal("pict0001.jpg", read.tblUKETUKE.FindBy受付ID("R0001").tblPICTRow.写真ファイル名)
    End Sub
End Class
