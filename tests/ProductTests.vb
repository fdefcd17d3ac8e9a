''' <summary>Products and the product and equipment prices.</summary>
Public Class ProductTests
    Inherits UiTest

    Private Function SaveProduct(ByVal name As String) As List(Of String)
        Dim f = MyProject.Forms.frmProduct_Master
        f.Show()
        ' New clears the form, so the second call really tries to insert the same name again.
        f.btnNewRecord.PerformClick()
        f.txtProductName.Text = name
        Return Click(f.btnSave)
    End Function

    <Test>
    Public Sub SavedProductIsOfferedForHarvestAndPricingAndNotSavedTwice()
        Assert.That(SaveProduct("Honey"), [Is].EqualTo({"Record: Successfully saved"}))
        ' Product names are unique, so the repeated save is refused.
        Assert.That(SaveProduct("Honey"), [Is].EqualTo({"Input Error: Product Name Already Exists"}))
        ' The product form holds its own grid, which lists the single saved product.
        Assert.That(Column(Grid(MyProject.Forms.frmProduct_Master), "Product Name"), [Is].EqualTo({"Honey"}))
        MyProject.Forms.frmHarvest.Show()
        ' Harvest fills its product list when it is shown, so a product saved earlier is already
        ' offered there.
        Assert.That(MyProject.Forms.frmHarvest.cmbProduct.Items, Has.Member("Honey"))
        MyProject.Forms.frmProductPricing.Show()
        ' The pricing form offers the same products, taken from the Product table.
        Assert.That(MyProject.Forms.frmProductPricing.cmbProductName.Items, Has.Member("Honey"))

        Dim f = MyProject.Forms.frmProduct_Master
        ' Picking a row in the form's own grid loads the product and turns on Delete.
        PickRow(Grid(f), 0)
        Assert.That({f.txtProductName.Text, f.btnDelete.Enabled}, [Is].EqualTo({"Honey", True}))
        Assert.That(Click(f.btnDelete, "Yes").Last(), [Is].EqualTo("Record: Successfully deleted"))
        Assert.That(Db("select * from Product").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub PriceIsSavedLoadedFromTheListUpdatedAndDeleted()
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Dim f = MyProject.Forms.frmProductPricing
        f.Show()
        f.cmbProductName.SelectedItem = "Honey"
        f.txtVolume.Text = "500"
        ' Product and volume alone are not enough: an empty price is refused before anything is
        ' written.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please enter price"}))
        f.txtPrice.Text = "12.5"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Dim row As DataRow = Db("select ID, ProductName, Volume, Price from Product_Pricing").Rows(0)
        ' Volume is read back as the Long 500 and price as the Double 12.5.
        Assert.That({row(1), row(2), row(3)}, [Is].EqualTo({"Honey", 500L, 12.5}))

        f.btnGetData.PerformClick()
        PickRow(Grid(MyProject.Forms.frmProductRecord), 0)
        ' Loading from frmProductRecord restores the generated ID and every field as text, with
        ' Update on and Save off.
        Assert.That({f.txtID.Text, f.cmbProductName.Text, f.txtVolume.Text, f.txtPrice.Text, f.btnUpdate_record.Enabled, f.btnSave.Enabled},
                    [Is].EqualTo({row(0).ToString(), "Honey", "500", "12.5", True, False}))
        f.txtPrice.Text = "14"
        ' The new price replaces the old one on the same row, stored as 14.0.
        Assert.That(Click(f.btnUpdate_record), [Is].EqualTo({"Record: Successfully updated"}))
        Assert.That(Db("select Price from Product_Pricing").Rows(0)(0), [Is].EqualTo(14.0))
        ' Confirming with "Yes" deletes the price row, leaving the table empty.
        Assert.That(Click(f.btnDelete, "Yes").Last(), [Is].EqualTo("Record: Successfully deleted"))
        Assert.That(Db("select * from Product_Pricing").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub EquipmentPriceIsSavedOnceLoadedFromTheListUpdatedAndDeleted()
        Dim f = MyProject.Forms.frmEquipmentPricing
        f.Show()
        f.txtProductName.Text = "Smoker"
        f.txtPrice.Text = "30"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        f.btnNewRecord.PerformClick()
        f.txtProductName.Text = "Smoker"
        f.txtPrice.Text = "40"
        ' Equipment names are unique in equiProduct_Pricing, so a second Smoker is refused even
        ' with a different price.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Equipment Name Already Exists"}))

        f.btnGetData.PerformClick()
        ' The equipment list, frmequiProductRecord, loads the chosen row back and switches the
        ' form to update mode.
        PickRow(Grid(MyProject.Forms.frmequiProductRecord), 0)
        Assert.That({f.txtProductName.Text, f.txtPrice.Text, f.btnUpdate_record.Enabled, f.btnSave.Enabled}, [Is].EqualTo({"Smoker", "30", True, False}))
        f.txtPrice.Text = "35.5"
        Assert.That(Click(f.btnUpdate_record), [Is].EqualTo({"Record: Successfully updated"}))
        ' The updated price is found by equipment name, which serves as the row's identity here.
        Assert.That(Db("select Price from equiProduct_Pricing where ProductName='Smoker'").Rows(0)(0), [Is].EqualTo(35.5))
        Assert.That(Click(f.btnDelete, "Yes").Last(), [Is].EqualTo("Record: Successfully deleted"))
        ' After the delete, no equipment price is left.
        Assert.That(Db("select * from equiProduct_Pricing").Rows.Count, [Is].EqualTo(0))
    End Sub
End Class
