' Wraps an Entity Framework model that is loaded from mapping metadata. It exposes the mapped sets
' as DbSet properties and turns each function import into a typed method. Each wrapper turns its
' arguments into named ObjectParameter objects, using a typed empty parameter when an argument is
' Nothing, and passes them to ObjectContext.ExecuteFunction under the import's name. Where a
' method takes retID, the caller's ObjectParameter is passed straight through, so any value the
' database writes back is read from retID.Value after the call. The class keeps no state beyond
' what DbContext holds, none of its methods call each other, and they need no particular call
' order.
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Objects

''' <summary>
''' DbContext assigns the DbSet properties itself when an instance is built. Each wrapper method
''' starts its own command through the underlying ObjectContext, so set queries and function calls
''' can be mixed on one instance. Like any DbContext, an instance is meant for one unit of work on
''' one thread.
''' </summary>
Public Class BasculedbEntities
    Inherits DbContext

    ''' <summary>
    ''' Conn goes unchanged to DbContext's name-or-connection-string constructor. It must resolve to
    ''' a connection whose string carries the model metadata, such as a named entry in the
    ''' application configuration. A bare provider connection string makes Entity Framework try to
    ''' build the model from the classes, which runs OnModelCreating and throws.
    ''' </summary>
    Public Sub New(ByVal Conn As String)
        MyBase.New(Conn)
    End Sub

    ''' <summary>
    ''' Entity Framework calls this only when it builds the model by convention, which happens only
    ''' when the connection has no mapping metadata. Throwing UnintentionalCodeFirstException turns
    ''' that misconfiguration into an immediate error. Without it, a model inferred from the classes
    ''' would not match the function imports these methods call.
    ''' </summary>
    Protected Overrides Sub OnModelCreating(modelBuilder As DbModelBuilder)
        Throw New UnintentionalCodeFirstException()
    End Sub

    ''' <summary>
    ''' All of these are auto properties that are ready to query as soon as the context is built.
    ''' Entities loaded through them are tracked, and their changes are written only by SaveChanges.
    ''' The function methods below run at call time and do not go through that pipeline.
    ''' </summary>
    Public Property sysdiagrams() As DbSet(Of sysdiagrams)
    Public Property Tbl_CompanyData() As DbSet(Of Tbl_CompanyData)
    Public Property Tbl_Event() As DbSet(Of Tbl_Event)
    Public Property Tbl_FastReceipt() As DbSet(Of Tbl_FastReceipt)
    Public Property Tbl_OriginDestination() As DbSet(Of Tbl_OriginDestination)
    Public Property Tbl_Person() As DbSet(Of Tbl_Person)
    Public Property Tbl_PortSeting() As DbSet(Of Tbl_PortSeting)
    Public Property Tbl_ReceiptData() As DbSet(Of Tbl_ReceiptData)
    Public Property Tbl_ReceiptImage() As DbSet(Of Tbl_ReceiptImage)
    Public Property Tbl_SMS() As DbSet(Of Tbl_SMS)
    Public Property Tbl_SoftwareSeting() As DbSet(Of Tbl_SoftwareSeting)
    Public Property Tbl_TruckType() As DbSet(Of Tbl_TruckType)
    Public Property Tbl_User() As DbSet(Of Tbl_User)
    Public Property Tbl_UserAccess() As DbSet(Of Tbl_UserAccess)
    Public Property Tbl_Ware() As DbSet(Of Tbl_Ware)
    Public Property Tbl_WareEvaluationGroups() As DbSet(Of Tbl_WareEvaluationGroups)
    Public Property Tbl_WareEvaluationRecords() As DbSet(Of Tbl_WareEvaluationRecords)
    ''' <summary>
    ''' The four Vw_ sets are declared exactly like the Tbl_ sets. Entities already loaded through
    ''' any set are not refreshed when a function call below changes the same rows in the database.
    ''' After such a call, re-query to see the new values rather than reading entities this context
    ''' already tracks.
    ''' </summary>
    Public Property Vw_FastReceipt() As DbSet(Of Vw_FastReceipt)
    Public Property Vw_ReceiptData() As DbSet(Of Vw_ReceiptData)
    Public Property Vw_User() As DbSet(Of Vw_User)
    Public Property Vw_WareEvaluation() As DbSet(Of Vw_WareEvaluation)

    ''' <summary>
    ''' Runs the buyer-delete import with one key. The Integer result is what ExecuteFunction
    ''' reports for the command, not a key. Any value sent back arrives in retID, which the caller
    ''' must create before the call, using the parameter name the import declares.
    ''' </summary>
    Public Overridable Function Delete_Buyer_Tbl_Person(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        ' When iD has a value, boxing the Nullable yields a plain Integer, so for example 12 goes
        ' out as an Integer parameter holding 12. When iD is Nothing there is no value to infer a
        ' type from, so the typed constructor is used and the parameter goes out as a database
        ' null of type Integer. The string "ID" must match the import's parameter name, and a
        ' mismatch fails only at run time.
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        ' DbContext implements IObjectContextAdapter explicitly, so this cast is how the method
        ' reaches the ObjectContext that runs imports. The command executes immediately and
        ' outside SaveChanges, so pending tracked changes on this context are not written first.
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Buyer_Tbl_Person", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Same shape as the buyer delete, differing only in the import name. This side makes no check
    ''' that the key belongs to a driver, so passing any person key simply hands it to the
    ''' driver-delete import.
    ''' </summary>
    Public Overridable Function Delete_Driver_Tbl_Person(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Driver_Tbl_Person", iDParameter, retID)
    End Function

    ''' <summary>
    ''' A null iD does not raise an error here. It reaches the database as a null ID, so what
    ''' happens with a missing key is decided entirely by the import's definition.
    ''' </summary>
    Public Overridable Function Delete_OD_Tbl_OriginDestination(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_OD_Tbl_OriginDestination", iDParameter, retID)
    End Function

    ''' <summary>
    ''' The seller, buyer and driver deletes take identical arguments. Calling the wrong one
    ''' therefore compiles and runs, but executes a different import with the same key.
    ''' </summary>
    Public Overridable Function Delete_Seller_Tbl_Person(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Seller_Tbl_Person", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Nothing is loaded or checked on the client before the call. An entity of this type that the
    ''' context already tracks keeps its tracked state even after its row has been removed.
    ''' </summary>
    Public Overridable Function Delete_Tbl_FastReceipt(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Tbl_FastReceipt", iDParameter, retID)
    End Function

    ''' <summary>
    ''' iD is typed Integer here, while Insert_Update_Tbl_ReceiptData works with a Long ID. A key
    ''' taken from that method must be converted by the caller and must fit in Integer range (at
    ''' most 2,147,483,647) before it can be passed.
    ''' </summary>
    Public Overridable Function Delete_Tbl_ReceiptData(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Tbl_ReceiptData", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Any error the database raises for this delete, such as a constraint failure, surfaces as an
    ''' exception thrown from ExecuteFunction. It does not appear as a validation error from the
    ''' context.
    ''' </summary>
    Public Overridable Function Delete_Truck_Tbl_TruckType(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Truck_Tbl_TruckType", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Follows the single-key delete pattern. The returned count and retID's value are the only
    ''' feedback, so the caller decides success from them.
    ''' </summary>
    Public Overridable Function Delete_User_Tbl_User(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_User_Tbl_User", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Single-key delete for the ware import. As with the other deletes, retID must be non-Nothing
    ''' when passed, because it is handed to ExecuteFunction without a check.
    ''' </summary>
    Public Overridable Function Delete_Ware_Tbl_Ware(iD As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Delete_Ware_Tbl_Ware", iDParameter, retID)
    End Function

    ''' <summary>
    ''' Sends five values plus retID. The date travels as text that is not parsed or validated here,
    ''' so the database receives whatever format the caller produced. The time is a Nullable Date,
    ''' so it arrives as a typed date-time value.
    ''' </summary>
    Public Overridable Function Insert_Tbl_Event(iD As Nullable(Of Integer), eventDate As String, eventTime As Nullable(Of Date), eventTitle As String, iDUser As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        ' The IsNot Nothing test separates only null from non-null. An empty string is therefore
        ' sent as an empty string, not a null; to get a database null the caller must pass
        ' Nothing.
        Dim eventDateParameter = If(eventDate IsNot Nothing, New ObjectParameter("EventDate", eventDate), New ObjectParameter("EventDate", GetType(String)))

        ' The whole Date value is sent, including its date part, even though only a time is named.
        ' A caller that fills just the time still passes the default date part along with it.
        Dim eventTimeParameter = If(eventTime.HasValue, New ObjectParameter("EventTime", eventTime), New ObjectParameter("EventTime", GetType(Date)))

        Dim eventTitleParameter = If(eventTitle IsNot Nothing, New ObjectParameter("EventTitle", eventTitle), New ObjectParameter("EventTitle", GetType(String)))

        Dim iDUserParameter = If(iDUser.HasValue, New ObjectParameter("IDUser", iDUser), New ObjectParameter("IDUser", GetType(Integer)))

        ' Each parameter object is created fresh on every call, so two calls never share argument
        ' state. Only retID, which the caller owns, can carry anything from one call to the next.
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Tbl_Event", iDParameter, eventDateParameter, eventTimeParameter, eventTitleParameter, iDUserParameter, retID)
    End Function

    ''' <summary>
    ''' The two images are raw byte arrays passed as they are, with no encoding, resizing or length
    ''' check here, so size limits are those of the database column. A zero-length array is not
    ''' Nothing, so it is stored as an empty binary value rather than a null.
    ''' </summary>
    Public Overridable Function Insert_Tbl_ReceiptImage(iD As Nullable(Of Long), iDReceiptData As Nullable(Of Long), firstWeightImage As Byte(), secondWieghtImage As Byte(), retID As ObjectParameter) As Integer
        ' This import's keys are Long, so both the row key and the receipt key allow values beyond
        ' Integer range, such as 3,000,000,000.
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Long)))

        Dim iDReceiptDataParameter = If(iDReceiptData.HasValue, New ObjectParameter("IDReceiptData", iDReceiptData), New ObjectParameter("IDReceiptData", GetType(Long)))

        ' The Byte() type given for the null case keeps the parameter binary. Without it, a
        ' missing image could not be bound to the binary type the import expects.
        Dim firstWeightImageParameter = If(firstWeightImage IsNot Nothing, New ObjectParameter("FirstWeightImage", firstWeightImage), New ObjectParameter("FirstWeightImage", GetType(Byte())))

        ' SecondWieghtImage is spelled this way in both the argument and the parameter string. The
        ' string must keep that exact spelling to match the import.
        Dim secondWieghtImageParameter = If(secondWieghtImage IsNot Nothing, New ObjectParameter("SecondWieghtImage", secondWieghtImage), New ObjectParameter("SecondWieghtImage", GetType(Byte())))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Tbl_ReceiptImage", iDParameter, iDReceiptDataParameter, firstWeightImageParameter, secondWieghtImageParameter, retID)
    End Function

    ''' <summary>
    ''' Sends thirteen values plus retID: an Integer ID, two text identifiers, seven Integer keys
    ''' for related rows, a Long first weight, and that weight's date and time as text. The same set
    ''' of parameters is sent whether the import ends up inserting or updating, because that choice
    ''' is not made here.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_FastReceipt(iD As Nullable(Of Integer), lPNumber As String, uniqueCode As String, iDWare As Nullable(Of Integer), iDSeller As Nullable(Of Integer), iDBuyer As Nullable(Of Integer), iDDriver As Nullable(Of Integer), iDTruckType As Nullable(Of Integer), iDOrigin As Nullable(Of Integer), iDDestination As Nullable(Of Integer), firstWeight As Nullable(Of Long), firstDate As String, firstTime As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim lPNumberParameter = If(lPNumber IsNot Nothing, New ObjectParameter("LPNumber", lPNumber), New ObjectParameter("LPNumber", GetType(String)))

        Dim uniqueCodeParameter = If(uniqueCode IsNot Nothing, New ObjectParameter("UniqueCode", uniqueCode), New ObjectParameter("UniqueCode", GetType(String)))

        ' The seven Integer keys are sent independently. A Nothing for any of them becomes a null
        ' key rather than zero, so an unselected reference reaches the database as null.
        Dim iDWareParameter = If(iDWare.HasValue, New ObjectParameter("IDWare", iDWare), New ObjectParameter("IDWare", GetType(Integer)))

        Dim iDSellerParameter = If(iDSeller.HasValue, New ObjectParameter("IDSeller", iDSeller), New ObjectParameter("IDSeller", GetType(Integer)))

        Dim iDBuyerParameter = If(iDBuyer.HasValue, New ObjectParameter("IDBuyer", iDBuyer), New ObjectParameter("IDBuyer", GetType(Integer)))

        Dim iDDriverParameter = If(iDDriver.HasValue, New ObjectParameter("IDDriver", iDDriver), New ObjectParameter("IDDriver", GetType(Integer)))

        Dim iDTruckTypeParameter = If(iDTruckType.HasValue, New ObjectParameter("IDTruckType", iDTruckType), New ObjectParameter("IDTruckType", GetType(Integer)))

        Dim iDOriginParameter = If(iDOrigin.HasValue, New ObjectParameter("IDOrigin", iDOrigin), New ObjectParameter("IDOrigin", GetType(Integer)))

        Dim iDDestinationParameter = If(iDDestination.HasValue, New ObjectParameter("IDDestination", iDDestination), New ObjectParameter("IDDestination", GetType(Integer)))

        ' FirstWeight is Long, so a reading such as 3,000,000,000 still fits, whereas an Integer
        ' stops at 2,147,483,647.
        Dim firstWeightParameter = If(firstWeight.HasValue, New ObjectParameter("FirstWeight", firstWeight), New ObjectParameter("FirstWeight", GetType(Long)))

        Dim firstDateParameter = If(firstDate IsNot Nothing, New ObjectParameter("FirstDate", firstDate), New ObjectParameter("FirstDate", GetType(String)))

        Dim firstTimeParameter = If(firstTime IsNot Nothing, New ObjectParameter("FirstTime", firstTime), New ObjectParameter("FirstTime", GetType(String)))

        ' The parameters are listed in argument order for readability, but Entity Framework
        ' matches each ObjectParameter to the import by name. Renaming a parameter string
        ' therefore breaks the call even if the order stays the same.
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_FastReceipt", iDParameter, lPNumberParameter, uniqueCodeParameter, iDWareParameter, iDSellerParameter, iDBuyerParameter, iDDriverParameter, iDTruckTypeParameter, iDOriginParameter, iDDestinationParameter, firstWeightParameter, firstDateParameter, firstTimeParameter, retID)
    End Function

    ''' <summary>
    ''' Two values plus retID: the key and a name. A null name is sent as a null String parameter,
    ''' and whether that is accepted depends on the import's definition.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_OriginDestination(iD As Nullable(Of Integer), originDestinationName As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim originDestinationNameParameter = If(originDestinationName IsNot Nothing, New ObjectParameter("OriginDestinationName", originDestinationName), New ObjectParameter("OriginDestinationName", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_OriginDestination", iDParameter, originDestinationNameParameter, retID)
    End Function

    ''' <summary>
    ''' A type code and a type name are passed separately. Neither is derived from the other here,
    ''' so a caller that changes the code must also supply the matching name. personSmsEN has three
    ''' states: True, False or Nothing, and the last is sent as a null Boolean.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_Person(iD As Nullable(Of Integer), personName As String, personPhone As String, personMobile As String, personAddress As String, personSmsEN As Nullable(Of Boolean), personTypeCode As Nullable(Of Integer), personTypeName As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim personNameParameter = If(personName IsNot Nothing, New ObjectParameter("PersonName", personName), New ObjectParameter("PersonName", GetType(String)))

        Dim personPhoneParameter = If(personPhone IsNot Nothing, New ObjectParameter("PersonPhone", personPhone), New ObjectParameter("PersonPhone", GetType(String)))

        Dim personMobileParameter = If(personMobile IsNot Nothing, New ObjectParameter("PersonMobile", personMobile), New ObjectParameter("PersonMobile", GetType(String)))

        Dim personAddressParameter = If(personAddress IsNot Nothing, New ObjectParameter("PersonAddress", personAddress), New ObjectParameter("PersonAddress", GetType(String)))

        Dim personSmsENParameter = If(personSmsEN.HasValue, New ObjectParameter("PersonSmsEN", personSmsEN), New ObjectParameter("PersonSmsEN", GetType(Boolean)))

        Dim personTypeCodeParameter = If(personTypeCode.HasValue, New ObjectParameter("PersonTypeCode", personTypeCode), New ObjectParameter("PersonTypeCode", GetType(Integer)))

        Dim personTypeNameParameter = If(personTypeName IsNot Nothing, New ObjectParameter("PersonTypeName", personTypeName), New ObjectParameter("PersonTypeName", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_Person", iDParameter, personNameParameter, personPhoneParameter, personMobileParameter, personAddressParameter, personSmsENParameter, personTypeCodeParameter, personTypeNameParameter, retID)
    End Function

    ''' <summary>
    ''' Sends forty-five values plus retID. They cover the receipt's identity, seven related keys,
    ''' the origin receipt details, prices with their adjustments, both weighings, totals, status,
    ''' and the user ID and name. Nothing is computed here: NetWeight, FinalWeight, NetPrice,
    ''' FinalPrice and TotalTariff are sent exactly as the caller supplies them, so they are stored
    ''' whether or not they agree with the other figures.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_ReceiptData(iD As Nullable(Of Long), receiptNumber As String, receiptDate As String, lPNumber As String, uniqeCode As String, iDWare As Nullable(Of Integer), iDPersonSeller As Nullable(Of Integer), iDPersonBuyer As Nullable(Of Integer), iDPersonDriver As Nullable(Of Integer), iDTruckType As Nullable(Of Integer), iDOrigin As Nullable(Of Integer), iDDestination As Nullable(Of Integer), originReceiptDate As String, originReceiptNumber As String, originReceiptWeight As Nullable(Of Long), warePrice As Nullable(Of Long), weightDrop As Nullable(Of Long), weightDropPercent As Nullable(Of Integer), tax As Nullable(Of Long), taxPercent As Nullable(Of Integer), discount As Nullable(Of Long), discountPercent As Nullable(Of Integer), firstWeight As Nullable(Of Long), firstWeightDate As String, firstWeightTime As String, firstWeightTariff As Nullable(Of Long), firstWeightEnterTypeName As String, secondWeight As Nullable(Of Long), secondWeightDate As String, secondWeightTime As String, secondWeightTariff As Nullable(Of Long), secondWeightEnterTypeName As String, totalTariff As Nullable(Of Long), netWeight As Nullable(Of Long), finalWeight As Nullable(Of Long), netPrice As Nullable(Of Long), finalPrice As Nullable(Of Long), operateTypeCode As Nullable(Of Boolean), operateTypeName As String, receiptRemark As String, receiptStatusCode As Nullable(Of Integer), receiptStatusName As String, iDUser As Nullable(Of Integer), userName As String, wareEvaluated As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        ' The receipt key is Long here, unlike most keys in this class, so values can exceed
        ' Integer range. A caller holding an Integer can widen it without loss.
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Long)))

        Dim receiptNumberParameter = If(receiptNumber IsNot Nothing, New ObjectParameter("ReceiptNumber", receiptNumber), New ObjectParameter("ReceiptNumber", GetType(String)))

        Dim receiptDateParameter = If(receiptDate IsNot Nothing, New ObjectParameter("ReceiptDate", receiptDate), New ObjectParameter("ReceiptDate", GetType(String)))

        Dim lPNumberParameter = If(lPNumber IsNot Nothing, New ObjectParameter("LPNumber", lPNumber), New ObjectParameter("LPNumber", GetType(String)))

        ' The parameter string is UniqeCode here, while the fast-receipt import uses UniqueCode.
        ' Each string must match its own import, so text copied between the two methods has to
        ' keep the right spelling.
        Dim uniqeCodeParameter = If(uniqeCode IsNot Nothing, New ObjectParameter("UniqeCode", uniqeCode), New ObjectParameter("UniqeCode", GetType(String)))

        Dim iDWareParameter = If(iDWare.HasValue, New ObjectParameter("IDWare", iDWare), New ObjectParameter("IDWare", GetType(Integer)))

        Dim iDPersonSellerParameter = If(iDPersonSeller.HasValue, New ObjectParameter("IDPersonSeller", iDPersonSeller), New ObjectParameter("IDPersonSeller", GetType(Integer)))

        Dim iDPersonBuyerParameter = If(iDPersonBuyer.HasValue, New ObjectParameter("IDPersonBuyer", iDPersonBuyer), New ObjectParameter("IDPersonBuyer", GetType(Integer)))

        Dim iDPersonDriverParameter = If(iDPersonDriver.HasValue, New ObjectParameter("IDPersonDriver", iDPersonDriver), New ObjectParameter("IDPersonDriver", GetType(Integer)))

        Dim iDTruckTypeParameter = If(iDTruckType.HasValue, New ObjectParameter("IDTruckType", iDTruckType), New ObjectParameter("IDTruckType", GetType(Integer)))

        Dim iDOriginParameter = If(iDOrigin.HasValue, New ObjectParameter("IDOrigin", iDOrigin), New ObjectParameter("IDOrigin", GetType(Integer)))

        Dim iDDestinationParameter = If(iDDestination.HasValue, New ObjectParameter("IDDestination", iDDestination), New ObjectParameter("IDDestination", GetType(Integer)))

        Dim originReceiptDateParameter = If(originReceiptDate IsNot Nothing, New ObjectParameter("OriginReceiptDate", originReceiptDate), New ObjectParameter("OriginReceiptDate", GetType(String)))

        Dim originReceiptNumberParameter = If(originReceiptNumber IsNot Nothing, New ObjectParameter("OriginReceiptNumber", originReceiptNumber), New ObjectParameter("OriginReceiptNumber", GetType(String)))

        Dim originReceiptWeightParameter = If(originReceiptWeight.HasValue, New ObjectParameter("OriginReceiptWeight", originReceiptWeight), New ObjectParameter("OriginReceiptWeight", GetType(Long)))

        Dim warePriceParameter = If(warePrice.HasValue, New ObjectParameter("WarePrice", warePrice), New ObjectParameter("WarePrice", GetType(Long)))

        ' Each adjustment is sent twice, as a Long amount and as an Integer percent, and no link
        ' between the two is enforced here. Because the percent is an Integer, it cannot carry a
        ' fraction.
        Dim weightDropParameter = If(weightDrop.HasValue, New ObjectParameter("WeightDrop", weightDrop), New ObjectParameter("WeightDrop", GetType(Long)))

        Dim weightDropPercentParameter = If(weightDropPercent.HasValue, New ObjectParameter("WeightDropPercent", weightDropPercent), New ObjectParameter("WeightDropPercent", GetType(Integer)))

        Dim taxParameter = If(tax.HasValue, New ObjectParameter("Tax", tax), New ObjectParameter("Tax", GetType(Long)))

        Dim taxPercentParameter = If(taxPercent.HasValue, New ObjectParameter("TaxPercent", taxPercent), New ObjectParameter("TaxPercent", GetType(Integer)))

        Dim discountParameter = If(discount.HasValue, New ObjectParameter("Discount", discount), New ObjectParameter("Discount", GetType(Long)))

        Dim discountPercentParameter = If(discountPercent.HasValue, New ObjectParameter("DiscountPercent", discountPercent), New ObjectParameter("DiscountPercent", GetType(Integer)))

        ' The first and second weighings each send five parallel values: weight, date text, time
        ' text, tariff and an entry-type name. Passing Nothing for the whole second group sends
        ' five nulls, for example when only the first weighing exists yet.
        Dim firstWeightParameter = If(firstWeight.HasValue, New ObjectParameter("FirstWeight", firstWeight), New ObjectParameter("FirstWeight", GetType(Long)))

        Dim firstWeightDateParameter = If(firstWeightDate IsNot Nothing, New ObjectParameter("FirstWeightDate", firstWeightDate), New ObjectParameter("FirstWeightDate", GetType(String)))

        Dim firstWeightTimeParameter = If(firstWeightTime IsNot Nothing, New ObjectParameter("FirstWeightTime", firstWeightTime), New ObjectParameter("FirstWeightTime", GetType(String)))

        Dim firstWeightTariffParameter = If(firstWeightTariff.HasValue, New ObjectParameter("FirstWeightTariff", firstWeightTariff), New ObjectParameter("FirstWeightTariff", GetType(Long)))

        Dim firstWeightEnterTypeNameParameter = If(firstWeightEnterTypeName IsNot Nothing, New ObjectParameter("FirstWeightEnterTypeName", firstWeightEnterTypeName), New ObjectParameter("FirstWeightEnterTypeName", GetType(String)))

        Dim secondWeightParameter = If(secondWeight.HasValue, New ObjectParameter("SecondWeight", secondWeight), New ObjectParameter("SecondWeight", GetType(Long)))

        Dim secondWeightDateParameter = If(secondWeightDate IsNot Nothing, New ObjectParameter("SecondWeightDate", secondWeightDate), New ObjectParameter("SecondWeightDate", GetType(String)))

        Dim secondWeightTimeParameter = If(secondWeightTime IsNot Nothing, New ObjectParameter("SecondWeightTime", secondWeightTime), New ObjectParameter("SecondWeightTime", GetType(String)))

        Dim secondWeightTariffParameter = If(secondWeightTariff.HasValue, New ObjectParameter("SecondWeightTariff", secondWeightTariff), New ObjectParameter("SecondWeightTariff", GetType(Long)))

        Dim secondWeightEnterTypeNameParameter = If(secondWeightEnterTypeName IsNot Nothing, New ObjectParameter("SecondWeightEnterTypeName", secondWeightEnterTypeName), New ObjectParameter("SecondWeightEnterTypeName", GetType(String)))

        Dim totalTariffParameter = If(totalTariff.HasValue, New ObjectParameter("TotalTariff", totalTariff), New ObjectParameter("TotalTariff", GetType(Long)))

        ' The net and final weights and prices are Long, like the raw weights. None of them is
        ' checked against the weighings or the adjustments in this method.
        Dim netWeightParameter = If(netWeight.HasValue, New ObjectParameter("NetWeight", netWeight), New ObjectParameter("NetWeight", GetType(Long)))

        Dim finalWeightParameter = If(finalWeight.HasValue, New ObjectParameter("FinalWeight", finalWeight), New ObjectParameter("FinalWeight", GetType(Long)))

        Dim netPriceParameter = If(netPrice.HasValue, New ObjectParameter("NetPrice", netPrice), New ObjectParameter("NetPrice", GetType(Long)))

        Dim finalPriceParameter = If(finalPrice.HasValue, New ObjectParameter("FinalPrice", finalPrice), New ObjectParameter("FinalPrice", GetType(Long)))

        ' OperateTypeCode is a Boolean while ReceiptStatusCode is an Integer. Each code travels
        ' with its own name string, and the codes and names are not cross-checked here.
        Dim operateTypeCodeParameter = If(operateTypeCode.HasValue, New ObjectParameter("OperateTypeCode", operateTypeCode), New ObjectParameter("OperateTypeCode", GetType(Boolean)))

        Dim operateTypeNameParameter = If(operateTypeName IsNot Nothing, New ObjectParameter("OperateTypeName", operateTypeName), New ObjectParameter("OperateTypeName", GetType(String)))

        Dim receiptRemarkParameter = If(receiptRemark IsNot Nothing, New ObjectParameter("ReceiptRemark", receiptRemark), New ObjectParameter("ReceiptRemark", GetType(String)))

        Dim receiptStatusCodeParameter = If(receiptStatusCode.HasValue, New ObjectParameter("ReceiptStatusCode", receiptStatusCode), New ObjectParameter("ReceiptStatusCode", GetType(Integer)))

        Dim receiptStatusNameParameter = If(receiptStatusName IsNot Nothing, New ObjectParameter("ReceiptStatusName", receiptStatusName), New ObjectParameter("ReceiptStatusName", GetType(String)))

        Dim iDUserParameter = If(iDUser.HasValue, New ObjectParameter("IDUser", iDUser), New ObjectParameter("IDUser", GetType(Integer)))

        Dim userNameParameter = If(userName IsNot Nothing, New ObjectParameter("UserName", userName), New ObjectParameter("UserName", GetType(String)))

        ' WareEvaluated has three states. Nothing sends a null Boolean rather than False, so a
        ' caller that means "not evaluated" should pass False explicitly.
        Dim wareEvaluatedParameter = If(wareEvaluated.HasValue, New ObjectParameter("WareEvaluated", wareEvaluated), New ObjectParameter("WareEvaluated", GetType(Boolean)))

        ' The call carries forty-six parameters, counting retID. Adding a column to the import
        ' means adding a matching argument, a matching parameter and an entry in this list,
        ' because an ObjectParameter that is built but left out of the list is never sent.
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_ReceiptData", iDParameter, receiptNumberParameter, receiptDateParameter, lPNumberParameter, uniqeCodeParameter, iDWareParameter, iDPersonSellerParameter, iDPersonBuyerParameter, iDPersonDriverParameter, iDTruckTypeParameter, iDOriginParameter, iDDestinationParameter, originReceiptDateParameter, originReceiptNumberParameter, originReceiptWeightParameter, warePriceParameter, weightDropParameter, weightDropPercentParameter, taxParameter, taxPercentParameter, discountParameter, discountPercentParameter, firstWeightParameter, firstWeightDateParameter, firstWeightTimeParameter, firstWeightTariffParameter, firstWeightEnterTypeNameParameter, secondWeightParameter, secondWeightDateParameter, secondWeightTimeParameter, secondWeightTariffParameter, secondWeightEnterTypeNameParameter, totalTariffParameter, netWeightParameter, finalWeightParameter, netPriceParameter, finalPriceParameter, operateTypeCodeParameter, operateTypeNameParameter, receiptRemarkParameter, receiptStatusCodeParameter, receiptStatusNameParameter, iDUserParameter, userNameParameter, wareEvaluatedParameter, retID)
    End Function

    ''' <summary>
    ''' smsLenght is supplied by the caller, not measured from messageContent. The stored length
    ''' therefore reflects however the caller counted, and it is not checked against the text.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_SMS(iD As Nullable(Of Integer), personName As String, personMobile As String, registerDate As String, registerTime As String, messageContent As String, smsLenght As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim personNameParameter = If(personName IsNot Nothing, New ObjectParameter("PersonName", personName), New ObjectParameter("PersonName", GetType(String)))

        Dim personMobileParameter = If(personMobile IsNot Nothing, New ObjectParameter("PersonMobile", personMobile), New ObjectParameter("PersonMobile", GetType(String)))

        Dim registerDateParameter = If(registerDate IsNot Nothing, New ObjectParameter("RegisterDate", registerDate), New ObjectParameter("RegisterDate", GetType(String)))

        Dim registerTimeParameter = If(registerTime IsNot Nothing, New ObjectParameter("RegisterTime", registerTime), New ObjectParameter("RegisterTime", GetType(String)))

        Dim messageContentParameter = If(messageContent IsNot Nothing, New ObjectParameter("MessageContent", messageContent), New ObjectParameter("MessageContent", GetType(String)))

        Dim smsLenghtParameter = If(smsLenght.HasValue, New ObjectParameter("SmsLenght", smsLenght), New ObjectParameter("SmsLenght", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_SMS", iDParameter, personNameParameter, personMobileParameter, registerDateParameter, registerTimeParameter, messageContentParameter, smsLenghtParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key, a truck name and a Long tariff. A tariff of Nothing is sent as a null Long,
    ''' not zero.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_TruckType(iD As Nullable(Of Integer), truckName As String, truckTariff As Nullable(Of Long), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim truckNameParameter = If(truckName IsNot Nothing, New ObjectParameter("TruckName", truckName), New ObjectParameter("TruckName", GetType(String)))

        Dim truckTariffParameter = If(truckTariff.HasValue, New ObjectParameter("TruckTariff", truckTariff), New ObjectParameter("TruckTariff", GetType(Long)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_TruckType", iDParameter, truckNameParameter, truckTariffParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key and five text fields, including UserPass exactly as given, with no
    ''' transformation of any field. Update_ChangePass_Tbl_User sends only the key and the password.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_User(iD As Nullable(Of Integer), userName As String, userPass As String, userPhone As String, userMobile As String, userAddress As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim userNameParameter = If(userName IsNot Nothing, New ObjectParameter("UserName", userName), New ObjectParameter("UserName", GetType(String)))

        Dim userPassParameter = If(userPass IsNot Nothing, New ObjectParameter("UserPass", userPass), New ObjectParameter("UserPass", GetType(String)))

        Dim userPhoneParameter = If(userPhone IsNot Nothing, New ObjectParameter("UserPhone", userPhone), New ObjectParameter("UserPhone", GetType(String)))

        Dim userMobileParameter = If(userMobile IsNot Nothing, New ObjectParameter("UserMobile", userMobile), New ObjectParameter("UserMobile", GetType(String)))

        Dim userAddressParameter = If(userAddress IsNot Nothing, New ObjectParameter("UserAddress", userAddress), New ObjectParameter("UserAddress", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_User", iDParameter, userNameParameter, userPassParameter, userPhoneParameter, userMobileParameter, userAddressParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the ID and IDUser keys, both Integer, plus thirteen Nullable Boolean flags. Leaving a
    ''' flag Nothing sends a null rather than False, and how a null flag is treated is decided by
    ''' the import, not here.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_UserAccess(iD As Nullable(Of Integer), iDUser As Nullable(Of Integer), editLPNumber As Nullable(Of Boolean), editDateReceiptNumber As Nullable(Of Boolean), editRecordGeneralData As Nullable(Of Boolean), editFirtstWeight As Nullable(Of Boolean), editSecondWeight As Nullable(Of Boolean), enterManualWeight As Nullable(Of Boolean), deletRecord As Nullable(Of Boolean), editBasicData As Nullable(Of Boolean), deleteBasicData As Nullable(Of Boolean), editSeting As Nullable(Of Boolean), editSMS As Nullable(Of Boolean), editFinancial As Nullable(Of Boolean), smsEnable As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim iDUserParameter = If(iDUser.HasValue, New ObjectParameter("IDUser", iDUser), New ObjectParameter("IDUser", GetType(Integer)))

        Dim editLPNumberParameter = If(editLPNumber.HasValue, New ObjectParameter("EditLPNumber", editLPNumber), New ObjectParameter("EditLPNumber", GetType(Boolean)))

        Dim editDateReceiptNumberParameter = If(editDateReceiptNumber.HasValue, New ObjectParameter("EditDateReceiptNumber", editDateReceiptNumber), New ObjectParameter("EditDateReceiptNumber", GetType(Boolean)))

        Dim editRecordGeneralDataParameter = If(editRecordGeneralData.HasValue, New ObjectParameter("EditRecordGeneralData", editRecordGeneralData), New ObjectParameter("EditRecordGeneralData", GetType(Boolean)))

        ' EditFirtstWeight keeps this spelling in the parameter string, and the import's parameter
        ' has to match it exactly.
        Dim editFirtstWeightParameter = If(editFirtstWeight.HasValue, New ObjectParameter("EditFirtstWeight", editFirtstWeight), New ObjectParameter("EditFirtstWeight", GetType(Boolean)))

        Dim editSecondWeightParameter = If(editSecondWeight.HasValue, New ObjectParameter("EditSecondWeight", editSecondWeight), New ObjectParameter("EditSecondWeight", GetType(Boolean)))

        Dim enterManualWeightParameter = If(enterManualWeight.HasValue, New ObjectParameter("EnterManualWeight", enterManualWeight), New ObjectParameter("EnterManualWeight", GetType(Boolean)))

        Dim deletRecordParameter = If(deletRecord.HasValue, New ObjectParameter("DeletRecord", deletRecord), New ObjectParameter("DeletRecord", GetType(Boolean)))

        Dim editBasicDataParameter = If(editBasicData.HasValue, New ObjectParameter("EditBasicData", editBasicData), New ObjectParameter("EditBasicData", GetType(Boolean)))

        Dim deleteBasicDataParameter = If(deleteBasicData.HasValue, New ObjectParameter("DeleteBasicData", deleteBasicData), New ObjectParameter("DeleteBasicData", GetType(Boolean)))

        Dim editSetingParameter = If(editSeting.HasValue, New ObjectParameter("EditSeting", editSeting), New ObjectParameter("EditSeting", GetType(Boolean)))

        Dim editSMSParameter = If(editSMS.HasValue, New ObjectParameter("EditSMS", editSMS), New ObjectParameter("EditSMS", GetType(Boolean)))

        Dim editFinancialParameter = If(editFinancial.HasValue, New ObjectParameter("EditFinancial", editFinancial), New ObjectParameter("EditFinancial", GetType(Boolean)))

        Dim smsEnableParameter = If(smsEnable.HasValue, New ObjectParameter("SmsEnable", smsEnable), New ObjectParameter("SmsEnable", GetType(Boolean)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_UserAccess", iDParameter, iDUserParameter, editLPNumberParameter, editDateReceiptNumberParameter, editRecordGeneralDataParameter, editFirtstWeightParameter, editSecondWeightParameter, enterManualWeightParameter, deletRecordParameter, editBasicDataParameter, deleteBasicDataParameter, editSetingParameter, editSMSParameter, editFinancialParameter, smsEnableParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key, name, unit, remark and a Long price. The price here is separate from the
    ''' WarePrice sent with each receipt, and nothing in this class copies one into the other.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_Ware(iD As Nullable(Of Integer), wareName As String, warePrice As Nullable(Of Long), wareUnit As String, wareRemark As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim wareNameParameter = If(wareName IsNot Nothing, New ObjectParameter("WareName", wareName), New ObjectParameter("WareName", GetType(String)))

        Dim warePriceParameter = If(warePrice.HasValue, New ObjectParameter("WarePrice", warePrice), New ObjectParameter("WarePrice", GetType(Long)))

        Dim wareUnitParameter = If(wareUnit IsNot Nothing, New ObjectParameter("WareUnit", wareUnit), New ObjectParameter("WareUnit", GetType(String)))

        Dim wareRemarkParameter = If(wareRemark IsNot Nothing, New ObjectParameter("WareRemark", wareRemark), New ObjectParameter("WareRemark", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_Ware", iDParameter, wareNameParameter, warePriceParameter, wareUnitParameter, wareRemarkParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key, a group label and a Long price. A group label of "" is sent as an empty
    ''' string, not as a null.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_WareEvaluationGroups(iD As Nullable(Of Integer), wareEvaluationGroup As String, wareEvaluationPrice As Nullable(Of Long), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim wareEvaluationGroupParameter = If(wareEvaluationGroup IsNot Nothing, New ObjectParameter("WareEvaluationGroup", wareEvaluationGroup), New ObjectParameter("WareEvaluationGroup", GetType(String)))

        Dim wareEvaluationPriceParameter = If(wareEvaluationPrice.HasValue, New ObjectParameter("WareEvaluationPrice", wareEvaluationPrice), New ObjectParameter("WareEvaluationPrice", GetType(Long)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_WareEvaluationGroups", iDParameter, wareEvaluationGroupParameter, wareEvaluationPriceParameter, retID)
    End Function

    ''' <summary>
    ''' Both keys are Long, matching the Long receipt key, so a receipt ID can be passed without
    ''' narrowing. The percent is an Integer and cannot carry a fraction, and none of the final
    ''' weight and price figures is derived here.
    ''' </summary>
    Public Overridable Function Insert_Update_Tbl_WareEvaluationRecords(iD As Nullable(Of Long), iDReceipt As Nullable(Of Long), evaluationGroup As String, evaluationPercent As Nullable(Of Integer), evaluationPrice As Nullable(Of Long), evaluationFinalWeight As Nullable(Of Long), evaluationFinalPrice As Nullable(Of Long), evaluationRemark As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Long)))

        Dim iDReceiptParameter = If(iDReceipt.HasValue, New ObjectParameter("IDReceipt", iDReceipt), New ObjectParameter("IDReceipt", GetType(Long)))

        Dim evaluationGroupParameter = If(evaluationGroup IsNot Nothing, New ObjectParameter("EvaluationGroup", evaluationGroup), New ObjectParameter("EvaluationGroup", GetType(String)))

        Dim evaluationPercentParameter = If(evaluationPercent.HasValue, New ObjectParameter("EvaluationPercent", evaluationPercent), New ObjectParameter("EvaluationPercent", GetType(Integer)))

        Dim evaluationPriceParameter = If(evaluationPrice.HasValue, New ObjectParameter("EvaluationPrice", evaluationPrice), New ObjectParameter("EvaluationPrice", GetType(Long)))

        Dim evaluationFinalWeightParameter = If(evaluationFinalWeight.HasValue, New ObjectParameter("EvaluationFinalWeight", evaluationFinalWeight), New ObjectParameter("EvaluationFinalWeight", GetType(Long)))

        Dim evaluationFinalPriceParameter = If(evaluationFinalPrice.HasValue, New ObjectParameter("EvaluationFinalPrice", evaluationFinalPrice), New ObjectParameter("EvaluationFinalPrice", GetType(Long)))

        Dim evaluationRemarkParameter = If(evaluationRemark IsNot Nothing, New ObjectParameter("EvaluationRemark", evaluationRemark), New ObjectParameter("EvaluationRemark", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Insert_Update_Tbl_WareEvaluationRecords", iDParameter, iDReceiptParameter, evaluationGroupParameter, evaluationPercentParameter, evaluationPriceParameter, evaluationFinalWeightParameter, evaluationFinalPriceParameter, evaluationRemarkParameter, retID)
    End Function

    ''' <summary>
    ''' Takes no arguments and no retID, so the returned count is the only feedback. What is reset
    ''' is defined entirely in the database.
    ''' </summary>
    Public Overridable Function ResetRecordID() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("ResetRecordID")
    End Function

    ''' <summary>
    ''' Unlike the methods above, the diagram functions take no retID, so their Integer result is
    ''' the only value returned. The definition bytes are passed unchanged, and Nothing is sent as a
    ''' null binary.
    ''' </summary>
    Public Overridable Function sp_alterdiagram(diagramname As String, owner_id As Nullable(Of Integer), version As Nullable(Of Integer), definition As Byte()) As Integer
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Dim versionParameter = If(version.HasValue, New ObjectParameter("version", version), New ObjectParameter("version", GetType(Integer)))

        Dim definitionParameter = If(definition IsNot Nothing, New ObjectParameter("definition", definition), New ObjectParameter("definition", GetType(Byte())))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_alterdiagram", diagramnameParameter, owner_idParameter, versionParameter, definitionParameter)
    End Function

    ''' <summary>
    ''' Takes the same four arguments as sp_alterdiagram, and a null is built for any argument that
    ''' is Nothing in the same way. The import name is the only difference between the two.
    ''' </summary>
    Public Overridable Function sp_creatediagram(diagramname As String, owner_id As Nullable(Of Integer), version As Nullable(Of Integer), definition As Byte()) As Integer
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Dim versionParameter = If(version.HasValue, New ObjectParameter("version", version), New ObjectParameter("version", GetType(Integer)))

        Dim definitionParameter = If(definition IsNot Nothing, New ObjectParameter("definition", definition), New ObjectParameter("definition", GetType(Byte())))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_creatediagram", diagramnameParameter, owner_idParameter, versionParameter, definitionParameter)
    End Function

    ''' <summary>
    ''' Two arguments only. A null diagram name reaches the database as null rather than being
    ''' rejected here.
    ''' </summary>
    Public Overridable Function sp_dropdiagram(diagramname As String, owner_id As Nullable(Of Integer)) As Integer
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_dropdiagram", diagramnameParameter, owner_idParameter)
    End Function

    ''' <summary>
    ''' Uses the generic ExecuteFunction, which returns rows mapped to
    ''' sp_helpdiagramdefinition_Result instead of a count. An ObjectResult can be enumerated only
    ''' once and keeps its data reader open until it is consumed or disposed, so copy it with ToList
    ''' if it is needed twice or before running another command.
    ''' </summary>
    Public Overridable Function sp_helpdiagramdefinition(diagramname As String, owner_id As Nullable(Of Integer)) As ObjectResult(Of sp_helpdiagramdefinition_Result)
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of sp_helpdiagramdefinition_Result)("sp_helpdiagramdefinition", diagramnameParameter, owner_idParameter)
    End Function

    ''' <summary>
    ''' Returns an ObjectResult of sp_helpdiagrams_Result, with the same single-enumeration rule.
    ''' Passing Nothing for both arguments sends two nulls, and the rows that come back are decided
    ''' by the database.
    ''' </summary>
    Public Overridable Function sp_helpdiagrams(diagramname As String, owner_id As Nullable(Of Integer)) As ObjectResult(Of sp_helpdiagrams_Result)
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction(Of sp_helpdiagrams_Result)("sp_helpdiagrams", diagramnameParameter, owner_idParameter)
    End Function

    ''' <summary>
    ''' Sends the current name, owner and new name. If new_diagramname is Nothing it is sent as null
    ''' rather than being caught here.
    ''' </summary>
    Public Overridable Function sp_renamediagram(diagramname As String, owner_id As Nullable(Of Integer), new_diagramname As String) As Integer
        Dim diagramnameParameter = If(diagramname IsNot Nothing, New ObjectParameter("diagramname", diagramname), New ObjectParameter("diagramname", GetType(String)))

        Dim owner_idParameter = If(owner_id.HasValue, New ObjectParameter("owner_id", owner_id), New ObjectParameter("owner_id", GetType(Integer)))

        Dim new_diagramnameParameter = If(new_diagramname IsNot Nothing, New ObjectParameter("new_diagramname", new_diagramname), New ObjectParameter("new_diagramname", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_renamediagram", diagramnameParameter, owner_idParameter, new_diagramnameParameter)
    End Function

    ''' <summary>
    ''' Takes no arguments and returns only the count that ExecuteFunction reports.
    ''' </summary>
    Public Overridable Function sp_upgraddiagrams() As Integer
        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("sp_upgraddiagrams")
    End Function

    ''' <summary>
    ''' Sends a destination as text, an Integer period and a Boolean switch. The destination text is
    ''' passed without any path check.
    ''' </summary>
    Public Overridable Function Update_Backup_Tbl_SoftwareSeting(iD As Nullable(Of Integer), backupDestination As String, backupPeriod As Nullable(Of Integer), autoBackup As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim backupDestinationParameter = If(backupDestination IsNot Nothing, New ObjectParameter("BackupDestination", backupDestination), New ObjectParameter("BackupDestination", GetType(String)))

        Dim backupPeriodParameter = If(backupPeriod.HasValue, New ObjectParameter("BackupPeriod", backupPeriod), New ObjectParameter("BackupPeriod", GetType(Integer)))

        Dim autoBackupParameter = If(autoBackup.HasValue, New ObjectParameter("AutoBackup", autoBackup), New ObjectParameter("AutoBackup", GetType(Boolean)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_Backup_Tbl_SoftwareSeting", iDParameter, backupDestinationParameter, backupPeriodParameter, autoBackupParameter, retID)
    End Function

    ''' <summary>
    ''' Sends three Integer picture dimensions and an enable flag. No range is enforced here, so
    ''' zero or negative sizes reach the database as given.
    ''' </summary>
    Public Overridable Function Update_CameraSeting_Tbl_SoftwareSeting(iD As Nullable(Of Integer), picturewidth As Nullable(Of Integer), pictureLenght As Nullable(Of Integer), pictureSize As Nullable(Of Integer), receiptPicEn As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim picturewidthParameter = If(picturewidth.HasValue, New ObjectParameter("Picturewidth", picturewidth), New ObjectParameter("Picturewidth", GetType(Integer)))

        Dim pictureLenghtParameter = If(pictureLenght.HasValue, New ObjectParameter("PictureLenght", pictureLenght), New ObjectParameter("PictureLenght", GetType(Integer)))

        Dim pictureSizeParameter = If(pictureSize.HasValue, New ObjectParameter("PictureSize", pictureSize), New ObjectParameter("PictureSize", GetType(Integer)))

        Dim receiptPicEnParameter = If(receiptPicEn.HasValue, New ObjectParameter("ReceiptPicEn", receiptPicEn), New ObjectParameter("ReceiptPicEn", GetType(Boolean)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_CameraSeting_Tbl_SoftwareSeting", iDParameter, picturewidthParameter, pictureLenghtParameter, pictureSizeParameter, receiptPicEnParameter, retID)
    End Function

    ''' <summary>
    ''' Sends only the key and the new password text. A Nothing password is sent as a null String,
    ''' not as an empty string.
    ''' </summary>
    Public Overridable Function Update_ChangePass_Tbl_User(iD As Nullable(Of Integer), userPass As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim userPassParameter = If(userPass IsNot Nothing, New ObjectParameter("UserPass", userPass), New ObjectParameter("UserPass", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_ChangePass_Tbl_User", iDParameter, userPassParameter, retID)
    End Function

    ''' <summary>
    ''' The port is a free-form string. Nothing here checks that it names an existing port on the
    ''' machine.
    ''' </summary>
    Public Overridable Function Update_GatePort_Tbl_PortSeting(iD As Nullable(Of Integer), gateControlPort As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim gateControlPortParameter = If(gateControlPort IsNot Nothing, New ObjectParameter("GateControlPort", gateControlPort), New ObjectParameter("GateControlPort", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_GatePort_Tbl_PortSeting", iDParameter, gateControlPortParameter, retID)
    End Function

    ''' <summary>
    ''' Sends twelve values plus retID. Parity and stop bits travel as text while baud rate and data
    ''' bits are Integers. StartCode, NumberOfByte, StartWeight and NumberOfWeight are plain
    ''' Integers that are not checked against each other, so for example a StartWeight greater than
    ''' NumberOfByte is stored as given.
    ''' </summary>
    Public Overridable Function Update_Indicator_Tbl_PortSeting(iD As Nullable(Of Integer), iDIndicator As Nullable(Of Integer), indicatorName As String, indicatorBaudRate As Nullable(Of Integer), indicatorParity As String, indicatorDatabit As Nullable(Of Integer), indicatorStopBit As String, comport As String, startCode As Nullable(Of Integer), numberOfByte As Nullable(Of Integer), startWeight As Nullable(Of Integer), numberOfWeight As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim iDIndicatorParameter = If(iDIndicator.HasValue, New ObjectParameter("IDIndicator", iDIndicator), New ObjectParameter("IDIndicator", GetType(Integer)))

        Dim indicatorNameParameter = If(indicatorName IsNot Nothing, New ObjectParameter("IndicatorName", indicatorName), New ObjectParameter("IndicatorName", GetType(String)))

        Dim indicatorBaudRateParameter = If(indicatorBaudRate.HasValue, New ObjectParameter("IndicatorBaudRate", indicatorBaudRate), New ObjectParameter("IndicatorBaudRate", GetType(Integer)))

        Dim indicatorParityParameter = If(indicatorParity IsNot Nothing, New ObjectParameter("IndicatorParity", indicatorParity), New ObjectParameter("IndicatorParity", GetType(String)))

        Dim indicatorDatabitParameter = If(indicatorDatabit.HasValue, New ObjectParameter("IndicatorDatabit", indicatorDatabit), New ObjectParameter("IndicatorDatabit", GetType(Integer)))

        Dim indicatorStopBitParameter = If(indicatorStopBit IsNot Nothing, New ObjectParameter("IndicatorStopBit", indicatorStopBit), New ObjectParameter("IndicatorStopBit", GetType(String)))

        Dim comportParameter = If(comport IsNot Nothing, New ObjectParameter("Comport", comport), New ObjectParameter("Comport", GetType(String)))

        Dim startCodeParameter = If(startCode.HasValue, New ObjectParameter("StartCode", startCode), New ObjectParameter("StartCode", GetType(Integer)))

        Dim numberOfByteParameter = If(numberOfByte.HasValue, New ObjectParameter("NumberOfByte", numberOfByte), New ObjectParameter("NumberOfByte", GetType(Integer)))

        Dim startWeightParameter = If(startWeight.HasValue, New ObjectParameter("StartWeight", startWeight), New ObjectParameter("StartWeight", GetType(Integer)))

        Dim numberOfWeightParameter = If(numberOfWeight.HasValue, New ObjectParameter("NumberOfWeight", numberOfWeight), New ObjectParameter("NumberOfWeight", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_Indicator_Tbl_PortSeting", iDParameter, iDIndicatorParameter, indicatorNameParameter, indicatorBaudRateParameter, indicatorParityParameter, indicatorDatabitParameter, indicatorStopBitParameter, comportParameter, startCodeParameter, numberOfByteParameter, startWeightParameter, numberOfWeightParameter, retID)
    End Function

    ''' <summary>
    ''' Sends only the key and a Long counter value. The value is stored as passed, not incremented
    ''' here, so the caller must supply the next number itself.
    ''' </summary>
    Public Overridable Function Update_ReceiptCounter_Tbl_SoftwareSeting(iD As Nullable(Of Integer), receiptCounter As Nullable(Of Long), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim receiptCounterParameter = If(receiptCounter.HasValue, New ObjectParameter("ReceiptCounter", receiptCounter), New ObjectParameter("ReceiptCounter", GetType(Long)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_ReceiptCounter_Tbl_SoftwareSeting", iDParameter, receiptCounterParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key, three service text fields, a length, start and end texts, and fourteen
    ''' Boolean switches. Every switch is three-state, so Nothing is sent as null rather than False.
    ''' The service password is passed exactly as given.
    ''' </summary>
    Public Overridable Function Update_SMSSeting_Tbl_SoftwareSeting(iD As Nullable(Of Integer), smsServiceNubmber As String, smsServiceUser As String, smsServicePass As String, smsLenght As Nullable(Of Integer), smsStartText As String, smsEndText As String, smsSendEn As Nullable(Of Boolean), smsSendAuto As Nullable(Of Boolean), smsReceiptNumber As Nullable(Of Boolean), smsLPNumber As Nullable(Of Boolean), smsWare As Nullable(Of Boolean), smsSeller As Nullable(Of Boolean), smsBuyer As Nullable(Of Boolean), smsDriver As Nullable(Of Boolean), smsOrigin As Nullable(Of Boolean), smsDestination As Nullable(Of Boolean), smsOpType As Nullable(Of Boolean), smsTruckType As Nullable(Of Boolean), smsNetWeight As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim smsServiceNubmberParameter = If(smsServiceNubmber IsNot Nothing, New ObjectParameter("SmsServiceNubmber", smsServiceNubmber), New ObjectParameter("SmsServiceNubmber", GetType(String)))

        Dim smsServiceUserParameter = If(smsServiceUser IsNot Nothing, New ObjectParameter("SmsServiceUser", smsServiceUser), New ObjectParameter("SmsServiceUser", GetType(String)))

        Dim smsServicePassParameter = If(smsServicePass IsNot Nothing, New ObjectParameter("SmsServicePass", smsServicePass), New ObjectParameter("SmsServicePass", GetType(String)))

        Dim smsLenghtParameter = If(smsLenght.HasValue, New ObjectParameter("SmsLenght", smsLenght), New ObjectParameter("SmsLenght", GetType(Integer)))

        Dim smsStartTextParameter = If(smsStartText IsNot Nothing, New ObjectParameter("SmsStartText", smsStartText), New ObjectParameter("SmsStartText", GetType(String)))

        Dim smsEndTextParameter = If(smsEndText IsNot Nothing, New ObjectParameter("SmsEndText", smsEndText), New ObjectParameter("SmsEndText", GetType(String)))

        Dim smsSendEnParameter = If(smsSendEn.HasValue, New ObjectParameter("SmsSendEn", smsSendEn), New ObjectParameter("SmsSendEn", GetType(Boolean)))

        Dim smsSendAutoParameter = If(smsSendAuto.HasValue, New ObjectParameter("SmsSendAuto", smsSendAuto), New ObjectParameter("SmsSendAuto", GetType(Boolean)))

        Dim smsReceiptNumberParameter = If(smsReceiptNumber.HasValue, New ObjectParameter("SmsReceiptNumber", smsReceiptNumber), New ObjectParameter("SmsReceiptNumber", GetType(Boolean)))

        Dim smsLPNumberParameter = If(smsLPNumber.HasValue, New ObjectParameter("SmsLPNumber", smsLPNumber), New ObjectParameter("SmsLPNumber", GetType(Boolean)))

        Dim smsWareParameter = If(smsWare.HasValue, New ObjectParameter("SmsWare", smsWare), New ObjectParameter("SmsWare", GetType(Boolean)))

        Dim smsSellerParameter = If(smsSeller.HasValue, New ObjectParameter("SmsSeller", smsSeller), New ObjectParameter("SmsSeller", GetType(Boolean)))

        Dim smsBuyerParameter = If(smsBuyer.HasValue, New ObjectParameter("SmsBuyer", smsBuyer), New ObjectParameter("SmsBuyer", GetType(Boolean)))

        Dim smsDriverParameter = If(smsDriver.HasValue, New ObjectParameter("SmsDriver", smsDriver), New ObjectParameter("SmsDriver", GetType(Boolean)))

        Dim smsOriginParameter = If(smsOrigin.HasValue, New ObjectParameter("SmsOrigin", smsOrigin), New ObjectParameter("SmsOrigin", GetType(Boolean)))

        Dim smsDestinationParameter = If(smsDestination.HasValue, New ObjectParameter("SmsDestination", smsDestination), New ObjectParameter("SmsDestination", GetType(Boolean)))

        Dim smsOpTypeParameter = If(smsOpType.HasValue, New ObjectParameter("SmsOpType", smsOpType), New ObjectParameter("SmsOpType", GetType(Boolean)))

        Dim smsTruckTypeParameter = If(smsTruckType.HasValue, New ObjectParameter("SmsTruckType", smsTruckType), New ObjectParameter("SmsTruckType", GetType(Boolean)))

        Dim smsNetWeightParameter = If(smsNetWeight.HasValue, New ObjectParameter("SmsNetWeight", smsNetWeight), New ObjectParameter("SmsNetWeight", GetType(Boolean)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_SMSSeting_Tbl_SoftwareSeting", iDParameter, smsServiceNubmberParameter, smsServiceUserParameter, smsServicePassParameter, smsLenghtParameter, smsStartTextParameter, smsEndTextParameter, smsSendEnParameter, smsSendAutoParameter, smsReceiptNumberParameter, smsLPNumberParameter, smsWareParameter, smsSellerParameter, smsBuyerParameter, smsDriverParameter, smsOriginParameter, smsDestinationParameter, smsOpTypeParameter, smsTruckTypeParameter, smsNetWeightParameter, retID)
    End Function

    ''' <summary>
    ''' Sends the key, send date and time as text, an Integer status with its name, an Integer error
    ''' code with its remark, and an external ID as text. Codes and names are not cross-checked
    ''' here.
    ''' </summary>
    Public Overridable Function Update_SMSStatus_Tbl_SMS(iD As Nullable(Of Integer), sendDate As String, sendTime As String, sMSStatus As Nullable(Of Integer), sMSStatusName As String, errorCode As Nullable(Of Integer), errorRemark As String, smsID As String, retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim sendDateParameter = If(sendDate IsNot Nothing, New ObjectParameter("SendDate", sendDate), New ObjectParameter("SendDate", GetType(String)))

        Dim sendTimeParameter = If(sendTime IsNot Nothing, New ObjectParameter("SendTime", sendTime), New ObjectParameter("SendTime", GetType(String)))

        Dim sMSStatusParameter = If(sMSStatus.HasValue, New ObjectParameter("SMSStatus", sMSStatus), New ObjectParameter("SMSStatus", GetType(Integer)))

        Dim sMSStatusNameParameter = If(sMSStatusName IsNot Nothing, New ObjectParameter("SMSStatusName", sMSStatusName), New ObjectParameter("SMSStatusName", GetType(String)))

        Dim errorCodeParameter = If(errorCode.HasValue, New ObjectParameter("ErrorCode", errorCode), New ObjectParameter("ErrorCode", GetType(Integer)))

        Dim errorRemarkParameter = If(errorRemark IsNot Nothing, New ObjectParameter("ErrorRemark", errorRemark), New ObjectParameter("ErrorRemark", GetType(String)))

        Dim smsIDParameter = If(smsID IsNot Nothing, New ObjectParameter("SmsID", smsID), New ObjectParameter("SmsID", GetType(String)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_SMSStatus_Tbl_SMS", iDParameter, sendDateParameter, sendTimeParameter, sMSStatusParameter, sMSStatusNameParameter, errorCodeParameter, errorRemarkParameter, smsIDParameter, retID)
    End Function

    ''' <summary>
    ''' Sends ten company fields plus the key. The logo is a raw byte array, so a zero-length array
    ''' is stored as empty binary while Nothing is stored as null. BasculeCapacity is an Integer and
    ''' is not range-checked.
    ''' </summary>
    Public Overridable Function Update_Tbl_CompanyData(iD As Nullable(Of Integer), companyName As String, registerCode As String, companyAddress As String, postalCode As String, companyPhone As String, managerMobile As String, managerSmsEN As Nullable(Of Boolean), companySlogan As String, companyLOGO As Byte(), basculeCapacity As Nullable(Of Integer), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim companyNameParameter = If(companyName IsNot Nothing, New ObjectParameter("CompanyName", companyName), New ObjectParameter("CompanyName", GetType(String)))

        Dim registerCodeParameter = If(registerCode IsNot Nothing, New ObjectParameter("RegisterCode", registerCode), New ObjectParameter("RegisterCode", GetType(String)))

        Dim companyAddressParameter = If(companyAddress IsNot Nothing, New ObjectParameter("CompanyAddress", companyAddress), New ObjectParameter("CompanyAddress", GetType(String)))

        Dim postalCodeParameter = If(postalCode IsNot Nothing, New ObjectParameter("PostalCode", postalCode), New ObjectParameter("PostalCode", GetType(String)))

        Dim companyPhoneParameter = If(companyPhone IsNot Nothing, New ObjectParameter("CompanyPhone", companyPhone), New ObjectParameter("CompanyPhone", GetType(String)))

        Dim managerMobileParameter = If(managerMobile IsNot Nothing, New ObjectParameter("ManagerMobile", managerMobile), New ObjectParameter("ManagerMobile", GetType(String)))

        Dim managerSmsENParameter = If(managerSmsEN.HasValue, New ObjectParameter("ManagerSmsEN", managerSmsEN), New ObjectParameter("ManagerSmsEN", GetType(Boolean)))

        Dim companySloganParameter = If(companySlogan IsNot Nothing, New ObjectParameter("CompanySlogan", companySlogan), New ObjectParameter("CompanySlogan", GetType(String)))

        Dim companyLOGOParameter = If(companyLOGO IsNot Nothing, New ObjectParameter("CompanyLOGO", companyLOGO), New ObjectParameter("CompanyLOGO", GetType(Byte())))

        Dim basculeCapacityParameter = If(basculeCapacity.HasValue, New ObjectParameter("BasculeCapacity", basculeCapacity), New ObjectParameter("BasculeCapacity", GetType(Integer)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_Tbl_CompanyData", iDParameter, companyNameParameter, registerCodeParameter, companyAddressParameter, postalCodeParameter, companyPhoneParameter, managerMobileParameter, managerSmsENParameter, companySloganParameter, companyLOGOParameter, basculeCapacityParameter, retID)
    End Function

    ''' <summary>
    ''' Sends fifteen values plus retID, including the same ReceiptCounter and WeightingCounter
    ''' values that the dedicated counter methods send. The import receives whatever values are
    ''' given here, including Nothing as null, so callers should pass current counter values.
    ''' </summary>
    Public Overridable Function Update_VisualSoftSeting_Tbl_SoftwareSeting(iD As Nullable(Of Integer), sMS_BTN_EN As Nullable(Of Boolean), financial_BTN_EN As Nullable(Of Boolean), report_BTN_EN As Nullable(Of Boolean), camera_BTN_EN As Nullable(Of Boolean), codeEnter_BTN_EN As Nullable(Of Boolean), wareEvaluation_BTN_EN As Nullable(Of Boolean), backgroundPic As Byte(), softwareStyle As String, receiptTypeCode As Nullable(Of Integer), receiptTitle As String, receiptCounter As Nullable(Of Long), weightingCounter As Nullable(Of Long), weightingCounterSet As Nullable(Of Long), receiptDirectPrint As Nullable(Of Boolean), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim sMS_BTN_ENParameter = If(sMS_BTN_EN.HasValue, New ObjectParameter("SMS_BTN_EN", sMS_BTN_EN), New ObjectParameter("SMS_BTN_EN", GetType(Boolean)))

        Dim financial_BTN_ENParameter = If(financial_BTN_EN.HasValue, New ObjectParameter("Financial_BTN_EN", financial_BTN_EN), New ObjectParameter("Financial_BTN_EN", GetType(Boolean)))

        Dim report_BTN_ENParameter = If(report_BTN_EN.HasValue, New ObjectParameter("Report_BTN_EN", report_BTN_EN), New ObjectParameter("Report_BTN_EN", GetType(Boolean)))

        Dim camera_BTN_ENParameter = If(camera_BTN_EN.HasValue, New ObjectParameter("Camera_BTN_EN", camera_BTN_EN), New ObjectParameter("Camera_BTN_EN", GetType(Boolean)))

        Dim codeEnter_BTN_ENParameter = If(codeEnter_BTN_EN.HasValue, New ObjectParameter("CodeEnter_BTN_EN", codeEnter_BTN_EN), New ObjectParameter("CodeEnter_BTN_EN", GetType(Boolean)))

        Dim wareEvaluation_BTN_ENParameter = If(wareEvaluation_BTN_EN.HasValue, New ObjectParameter("WareEvaluation_BTN_EN", wareEvaluation_BTN_EN), New ObjectParameter("WareEvaluation_BTN_EN", GetType(Boolean)))

        ' The background picture is raw bytes passed through without any check, like the company
        ' logo.
        Dim backgroundPicParameter = If(backgroundPic IsNot Nothing, New ObjectParameter("BackgroundPic", backgroundPic), New ObjectParameter("BackgroundPic", GetType(Byte())))

        Dim softwareStyleParameter = If(softwareStyle IsNot Nothing, New ObjectParameter("SoftwareStyle", softwareStyle), New ObjectParameter("SoftwareStyle", GetType(String)))

        Dim receiptTypeCodeParameter = If(receiptTypeCode.HasValue, New ObjectParameter("ReceiptTypeCode", receiptTypeCode), New ObjectParameter("ReceiptTypeCode", GetType(Integer)))

        Dim receiptTitleParameter = If(receiptTitle IsNot Nothing, New ObjectParameter("ReceiptTitle", receiptTitle), New ObjectParameter("ReceiptTitle", GetType(String)))

        Dim receiptCounterParameter = If(receiptCounter.HasValue, New ObjectParameter("ReceiptCounter", receiptCounter), New ObjectParameter("ReceiptCounter", GetType(Long)))

        Dim weightingCounterParameter = If(weightingCounter.HasValue, New ObjectParameter("WeightingCounter", weightingCounter), New ObjectParameter("WeightingCounter", GetType(Long)))

        Dim weightingCounterSetParameter = If(weightingCounterSet.HasValue, New ObjectParameter("WeightingCounterSet", weightingCounterSet), New ObjectParameter("WeightingCounterSet", GetType(Long)))

        Dim receiptDirectPrintParameter = If(receiptDirectPrint.HasValue, New ObjectParameter("ReceiptDirectPrint", receiptDirectPrint), New ObjectParameter("ReceiptDirectPrint", GetType(Boolean)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_VisualSoftSeting_Tbl_SoftwareSeting", iDParameter, sMS_BTN_ENParameter, financial_BTN_ENParameter, report_BTN_ENParameter, camera_BTN_ENParameter, codeEnter_BTN_ENParameter, wareEvaluation_BTN_ENParameter, backgroundPicParameter, softwareStyleParameter, receiptTypeCodeParameter, receiptTitleParameter, receiptCounterParameter, weightingCounterParameter, weightingCounterSetParameter, receiptDirectPrintParameter, retID)
    End Function

    ''' <summary>
    ''' Sends only the key and a Long counter value. As with the receipt counter, the value is
    ''' stored as given and is not incremented in this method.
    ''' </summary>
    Public Overridable Function Update_WeightCounter_Tbl_SoftwareSeting(iD As Nullable(Of Integer), weightingCounter As Nullable(Of Long), retID As ObjectParameter) As Integer
        Dim iDParameter = If(iD.HasValue, New ObjectParameter("ID", iD), New ObjectParameter("ID", GetType(Integer)))

        Dim weightingCounterParameter = If(weightingCounter.HasValue, New ObjectParameter("WeightingCounter", weightingCounter), New ObjectParameter("WeightingCounter", GetType(Long)))

        Return DirectCast(Me, IObjectContextAdapter).ObjectContext.ExecuteFunction("Update_WeightCounter_Tbl_SoftwareSeting", iDParameter, weightingCounterParameter, retID)
    End Function
End Class
