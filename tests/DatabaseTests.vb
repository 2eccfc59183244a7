Imports System.Data.Entity.Core.Objects

''' <summary>The stored procedures' rules, through the program's own context and start-up connection.</summary>
Public Class DatabaseTests
    Private Shared Function Context() As BasculedbEntities
        Ui.Run(AddressOf Program.Connect)
        Return New BasculedbEntities(PrjVariant.EntityConnectionString)
    End Function

    Friend Shared Function NewReceipt(db As BasculedbEntities, plate As String, ware As Integer) As Long
        Dim RetID As New ObjectParameter("RetID", 0)
        db.Insert_Update_Tbl_ReceiptData(0, plate, "1403/01/01", plate, "", ware, 1, 2, 3, 1, 1, 1, "", "", 0, 0, 0, 0, 0, 0, 0, 0, 12000, "1403/01/01", "10:00:00", 0, "", 0, "", "", 0, "", 0, 0, 0, 0, 0, False, "صادره", "", 0, "ناقص", 1, "مدیر سیستم", False, RetID)
        Return CLng(RetID.Value)
    End Function

    <Fact>
    Public Sub InsertThenUpdateKeepsTheId()
        Dim db = Context()
        Dim RetID As New ObjectParameter("RetID", 0)
        db.Insert_Update_Tbl_Ware(0, "کالای آزمون ۱", 100, "کیلو", "", RetID)
        Dim id = CInt(RetID.Value)
        Assert.True(id > 0)
        db.Insert_Update_Tbl_Ware(id, "کالای آزمون ۱ب", 200, "کیلو", "", RetID)
        Assert.Equal(id, CInt(RetID.Value))
        Dim ware = New BasculedbEntities(PrjVariant.EntityConnectionString).Tbl_Ware.Single(Function(x) x.ID = id)
        Assert.Equal("کالای آزمون ۱ب", ware.WareName)
        Assert.Equal(200L, ware.WarePrice)
    End Sub

    <Fact>
    Public Sub WareInUseIsNotDeleted()
        Dim db = Context()
        Dim RetID As New ObjectParameter("RetID", 0)
        db.Insert_Update_Tbl_Ware(0, "کالای آزمون ۲", 0, "", "", RetID)
        Dim used = CInt(RetID.Value)
        Dim receipt = NewReceipt(db, "11-111-الف-11", used)
        db.Delete_Ware_Tbl_Ware(used, RetID)
        Assert.Equal(1, CInt(RetID.Value))
        db.Insert_Update_Tbl_FastReceipt(0, "22-222-ب-22", "", used, 1, 2, 3, 1, 1, 1, 1000, "1403/01/01", "10:00:00", RetID)
        db.Delete_Ware_Tbl_Ware(used, RetID)
        Assert.Equal(3, CInt(RetID.Value))
        db.Delete_Tbl_ReceiptData(receipt, RetID)
        db.Delete_Ware_Tbl_Ware(used, RetID)
        Assert.Equal(2, CInt(RetID.Value))
        Assert.True(db.Tbl_Ware.Any(Function(x) x.ID = used))
    End Sub

    <Fact>
    Public Sub NewSmsIsQueued()
        Dim db = Context()
        Dim RetID As New ObjectParameter("RetID", 0)
        db.Insert_Update_Tbl_SMS(0, "گیرنده", "09120000000", "1403/01/01", "10:00:00", "متن", 1, RetID)
        Dim id = CInt(RetID.Value)
        Dim sms = db.Tbl_SMS.Single(Function(x) x.ID = id)
        Assert.Equal(0, sms.SMSStatus)
    End Sub

    <Fact>
    Public Sub ViewsJoinTheNames()
        Dim db = Context()
        Dim RetID As New ObjectParameter("RetID", 0)
        db.Insert_Update_Tbl_Ware(0, "کالای آزمون ۳", 0, "", "", RetID)
        Dim receipt = NewReceipt(db, "33-333-ج-33", CInt(RetID.Value))
        Dim row = db.Vw_ReceiptData.Single(Function(x) x.ID = receipt)
        Assert.Equal("کالای آزمون ۳", row.WareName)
        Assert.Equal("-", row.SellerName)
        Assert.Equal("مدیر سیستم", db.Vw_User.Single(Function(x) x.IDUser = 1).UserName)
    End Sub
End Class
