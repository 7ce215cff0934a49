''' <summary>
''' Checks the typed dataset held by the information screen's default instance. It has nine tables
''' in a fixed order and eight relations, and each relation's parent is Client. Adding a client
''' raises one row-changed event, and the child rows keyed "C1" are found through that client row.
''' </summary>
Public Class DataSetTests
    <Fact>
    Public Sub TheInformationScreensDataSetHoldsEveryTableAndRelation()
        RunProgram(
            Sub(main)
                Dim data As OutreachDatabaseDataSet = Forms.FrmInformation.OutreachDatabaseDataSet1
                Assert.Equal({"Client", "Clothing_Services", "Requested_Services", "Contact_Info", "Financial_Aid", "Financial_Info", "Housing_Services", "Hygene_Services", "Personal_Info"},
                             data.Tables.Cast(Of DataTable)().Select(Function(table) table.TableName))
                Assert.Equal(8, data.Relations.Count)
                Assert.All(data.Relations.Cast(Of DataRelation)(), Sub(relation) Assert.Same(data.Client, relation.ParentTable))

                Dim changed As New List(Of DataRowAction)
                AddHandler data.Client.ClientRowChanged, Sub(sender, e) changed.Add(e.Action)
                Dim client As OutreachDatabaseDataSet.ClientRow = data.Client.AddClientRow("C1", "Smith", "Dana", "J")
                ' Assert.Single fails unless exactly one change event was raised for the add, so
                ' an extra event would fail the test too.
                Assert.Equal(DataRowAction.Add, Assert.Single(changed))
                Dim contact As DataRow = data.Contact_Info.Rows.Add("C1", "1 Main St", "Troy", 12180, 5550100)
                ' This row belongs to another client ID, so the single result below shows the
                ' relation matches on the key column, not on row position.
                data.Contact_Info.Rows.Add("C2", "2 Oak Ave", "Troy", 12180, 5550101)
                Dim person As DataRow = data.Personal_Info.Rows.Add("C1")
                Dim found As OutreachDatabaseDataSet.Contact_InfoRow = Assert.Single(client.GetContact_InfoRows())
                Assert.Same(contact, found)
                Assert.Equal("Troy", found.city)
                Assert.Same(person, Assert.Single(client.GetPersonal_InfoRows()))
            End Sub)
    End Sub
End Class
