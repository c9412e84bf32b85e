<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    <Fact>
    Public Sub WindowOpensWithFourChoicesMdbFirst()
        Using form As New sample.Form1
            form.Show()
            Dim combo = CType(form.Controls("ComboBox1"), ComboBox)
            Assert.Equal({"MDB", "MySQL", "MsSQL", "ACCDB"}, combo.Items.Cast(Of String)())
            Assert.Equal("MDB", combo.Text)
            Assert.Equal("接続テスト", form.Controls("Button1").Text)
        End Using
    End Sub
End Class
