' The row-change event classes and handler delegates of the typed DataSets whose generated pieces lack them.
Imports Jalnorex.Pap05.Framework.Data

Namespace Pap05.Hts.Data2025

Partial Public Class HtsB010CommonData
    ''' <summary>
    ''' Handler type for row changes in HtsB010CommonData; its (sender, e) shape follows the .NET
    ''' event pattern, so any Sub with this signature can be attached with AddressOf.
    ''' </summary>
    Public Delegate Sub M_HtsB010CommonRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB010CommonRowChangeEvent)
    Public Class M_HtsB010CommonRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB010CommonRow)
        ''' <summary>
        ''' Forwards the row and its DataRowAction (such as Add, Change, Delete, Commit or Rollback)
        ''' unchanged to the base constructor; the class keeps no state of its own.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB010CommonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB01Data
    ''' <summary>
    ''' The e parameter is the nested M_HtsB01RowChangeEvent, so a handler gets an event built
    ''' around the typed M_HtsB01Row rather than an untyped DataRow.
    ''' </summary>
    Public Delegate Sub M_HtsB01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB01RowChangeEvent)
    Public Class M_HtsB01RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB01Row)
        Public Sub New(ByVal row As M_HtsB01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB03x01Data
    ''' <summary>
    ''' Nested inside HtsB03x01Data, so code outside that class must qualify it as
    ''' HtsB03x01Data.M_HtsB03x01RowChangeEventHandler.
    ''' </summary>
    Public Delegate Sub M_HtsB03x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB03x01RowChangeEvent)
    ''' <summary>
    ''' The generic argument ties this event to M_HtsB03x01Row; its constructor accepts no other row
    ''' type, so a row from another table cannot be wrapped here.
    ''' </summary>
    Public Class M_HtsB03x01RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB03x01Row)
        Public Sub New(ByVal row As M_HtsB03x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB04Data
    ''' <summary>
    ''' Public like its containing partial class, so handlers for M_HtsB04Row changes can be
    ''' declared anywhere by qualifying the name through HtsB04Data.
    ''' </summary>
    Public Delegate Sub M_HtsB04RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB04RowChangeEvent)
    Public Class M_HtsB04RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB04Row)
        ''' <summary>
        ''' Takes exactly a row and an action and nothing else, so every event of this type carries
        ''' just those two values.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB04Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB05x02Data
    ''' <summary>
    ''' For M_HtsB05x02Row; the delegate and event class here differ from their neighbours only in
    ''' the row type they name, not in signature shape.
    ''' </summary>
    Public Delegate Sub M_HtsB05x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB05x02RowChangeEvent)
    Public Class M_HtsB05x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB05x02Row)
        Public Sub New(ByVal row As M_HtsB05x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB06x02Data
    ''' <summary>
    ''' sender is declared as Object, so a handler for M_HtsB06x02Row changes must cast it before
    ''' using it as a table or DataSet.
    ''' </summary>
    Public Delegate Sub M_HtsB06x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x02RowChangeEvent)
    Public Class M_HtsB06x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB06x02Row)
        Public Sub New(ByVal row As M_HtsB06x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB06x03Data
    Public Delegate Sub M_HtsB06x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x03RowChangeEvent)
    ''' <summary>
    ''' The constructor is Public, so code outside HtsB06x03Data can also create this event, for
    ''' example to call a handler directly with a chosen row and action.
    ''' </summary>
    Public Class M_HtsB06x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB06x03Row)
        Public Sub New(ByVal row As M_HtsB06x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB06x04MeisaiData
    ''' <summary>
    ''' Handler for M_HtsB06x04MeisaiRow changes; it takes the event class declared just below, so
    ''' each DataSet's handlers stay typed to that DataSet's own row.
    ''' </summary>
    Public Delegate Sub M_HtsB06x04MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x04MeisaiRowChangeEvent)
    Public Class M_HtsB06x04MeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB06x04MeisaiRow)
        Public Sub New(ByVal row As M_HtsB06x04MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB06x07Data
    ''' <summary>
    ''' A method bound to this delegate may declare e as M_HtsB06x07RowChangeEvent or as one of its
    ''' base types, since VB allows widening parameter conversions in delegate binding.
    ''' </summary>
    Public Delegate Sub M_HtsB06x07RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x07RowChangeEvent)
    Public Class M_HtsB06x07RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB06x07Row)
        Public Sub New(ByVal row As M_HtsB06x07Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB06x24Data
    ''' <summary>
    ''' For M_HtsB06x24Row; the row argument goes straight to TypedRowChangeEvent with no check
    ''' here, so a Nothing row reaches the base as it is.
    ''' </summary>
    Public Delegate Sub M_HtsB06x24RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB06x24RowChangeEvent)
    Public Class M_HtsB06x24RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB06x24Row)
        Public Sub New(ByVal row As M_HtsB06x24Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB07x01Data
    ''' <summary>
    ''' Event pair for M_HtsB07x01Row, declared within HtsB07x01Data so the row type resolves by its
    ''' short name in both the delegate and the constructor.
    ''' </summary>
    Public Delegate Sub M_HtsB07x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB07x01RowChangeEvent)
    Public Class M_HtsB07x01RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB07x01Row)
        Public Sub New(ByVal row As M_HtsB07x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB14x09Data
    ''' <summary>
    ''' Handler delegate for M_HtsB14x09Row; because it is a Sub delegate, several handlers can be
    ''' combined on one event and each runs in turn.
    ''' </summary>
    Public Delegate Sub M_HtsB14x09RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB14x09RowChangeEvent)
    Public Class M_HtsB14x09RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB14x09Row)
        Public Sub New(ByVal row As M_HtsB14x09Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB16x01MeisaiData
    ''' <summary>
    ''' Handler and event for M_HtsB16x01MeisaiRow; the action argument tells the handler whether
    ''' the row was added, changed, deleted, committed or rolled back.
    ''' </summary>
    Public Delegate Sub M_HtsB16x01MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x01MeisaiRowChangeEvent)
    Public Class M_HtsB16x01MeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB16x01MeisaiRow)
        Public Sub New(ByVal row As M_HtsB16x01MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB16x02Data
    ''' <summary>
    ''' For M_HtsB16x02Row, a different row type from M_HtsB16x02MeisaiRow in the next block, so
    ''' handlers written for one cannot be bound to the other.
    ''' </summary>
    Public Delegate Sub M_HtsB16x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x02RowChangeEvent)
    Public Class M_HtsB16x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB16x02Row)
        Public Sub New(ByVal row As M_HtsB16x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsB16x02MeisaiData
    Public Delegate Sub M_HtsB16x02MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsB16x02MeisaiRowChangeEvent)
    Public Class M_HtsB16x02MeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsB16x02MeisaiRow)
        ''' <summary>
        ''' Both constructor arguments go unchanged to the base, so the event reflects exactly the
        ''' row and action that whoever raised it passed in.
        ''' </summary>
        Public Sub New(ByVal row As M_HtsB16x02MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsBasicInfoData
    ''' <summary>
    ''' Handler for M_HtsBasicInfoRow changes; it is separate from the handler for
    ''' M_HtsChihoBasicInfoRow further down, whose row type is unrelated.
    ''' </summary>
    Public Delegate Sub M_HtsBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsBasicInfoRowChangeEvent)
    Public Class M_HtsBasicInfoRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsBasicInfoRow)
        Public Sub New(ByVal row As M_HtsBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC06Data
    ''' <summary>
    ''' M_HtsC06Row pair: only the row type varies from the other blocks, while sender stays Object
    ''' and the action stays a DataRowAction throughout.
    ''' </summary>
    Public Delegate Sub M_HtsC06RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06RowChangeEvent)
    Public Class M_HtsC06RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC06Row)
        Public Sub New(ByVal row As M_HtsC06Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC06Sono2Data
    ''' <summary>
    ''' Handler for M_HtsC06Sono2Row, distinct from M_HtsC06Row above even though both DataSets
    ''' share the C06 stem in their names.
    ''' </summary>
    Public Delegate Sub M_HtsC06Sono2RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06Sono2RowChangeEvent)
    Public Class M_HtsC06Sono2RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC06Sono2Row)
        Public Sub New(ByVal row As M_HtsC06Sono2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC06x04x03Data
    Public Delegate Sub M_HtsC06x04x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x04x03RowChangeEvent)
    ''' <summary>
    ''' The class is not NotInheritable, so code can derive a more specific event from it while
    ''' keeping the M_HtsC06x04x03Row row type.
    ''' </summary>
    Public Class M_HtsC06x04x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC06x04x03Row)
        Public Sub New(ByVal row As M_HtsC06x04x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC06x05Data
    ''' <summary>
    ''' For M_HtsC06x05Row; the DataRowAction is handed to the base and not examined here, so every
    ''' action value, Nothing included, is accepted.
    ''' </summary>
    Public Delegate Sub M_HtsC06x05RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05RowChangeEvent)
    Public Class M_HtsC06x05RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC06x05Row)
        Public Sub New(ByVal row As M_HtsC06x05Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC06x05x06x03Data
    ''' <summary>
    ''' Delegate for M_HtsC06x05x06x03Row changes; it can serve as the type of a Public Event
    ''' declaration, letting handlers be added with AddHandler and removed with RemoveHandler.
    ''' </summary>
    Public Delegate Sub M_HtsC06x05x06x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC06x05x06x03RowChangeEvent)
    Public Class M_HtsC06x05x06x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC06x05x06x03Row)
        Public Sub New(ByVal row As M_HtsC06x05x06x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC07x02Data
    ''' <summary>
    ''' Handler for M_HtsC07x02Row; a handler must be detached with RemoveHandler using an equal
    ''' delegate, or it keeps being called on later changes.
    ''' </summary>
    Public Delegate Sub M_HtsC07x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC07x02RowChangeEvent)
    Public Class M_HtsC07x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC07x02Row)
        Public Sub New(ByVal row As M_HtsC07x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC07x02x01Data
    ''' <summary>
    ''' For M_HtsC07x02x01Row, kept apart from the M_HtsC07x02Row types two blocks up; the two event
    ''' classes share only their generic base definition.
    ''' </summary>
    Public Delegate Sub M_HtsC07x02x01RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC07x02x01RowChangeEvent)
    Public Class M_HtsC07x02x01RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC07x02x01Row)
        Public Sub New(ByVal row As M_HtsC07x02x01Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC20MeisaiData
    ''' <summary>
    ''' Handler for M_HtsC20MeisaiRow changes; a lambda with a matching (sender, e) signature can be
    ''' bound as well as a named method.
    ''' </summary>
    Public Delegate Sub M_HtsC20MeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC20MeisaiRowChangeEvent)
    Public Class M_HtsC20MeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC20MeisaiRow)
        Public Sub New(ByVal row As M_HtsC20MeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsC20x03Data
    ''' <summary>
    ''' Event pair for M_HtsC20x03Row; like the others, the event class is nested in its DataSet
    ''' class, so its full name includes HtsC20x03Data.
    ''' </summary>
    Public Delegate Sub M_HtsC20x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsC20x03RowChangeEvent)
    Public Class M_HtsC20x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsC20x03Row)
        Public Sub New(ByVal row As M_HtsC20x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsChihoBasicInfoData
    ''' <summary>
    ''' Handler for M_HtsChihoBasicInfoRow; its e parameter cannot take an
    ''' M_HtsBasicInfoRowChangeEvent, because the two classes close the generic base over different
    ''' row types.
    ''' </summary>
    Public Delegate Sub M_HtsChihoBasicInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsChihoBasicInfoRowChangeEvent)
    Public Class M_HtsChihoBasicInfoRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsChihoBasicInfoRow)
        Public Sub New(ByVal row As M_HtsChihoBasicInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsChokaKoseigakuMeisaiData
    ''' <summary>
    ''' Delegate and event for M_HtsChokaKoseigakuMeisaiRow; the constructor's row parameter is
    ''' typed, so passing an untyped DataRow needs a cast that fails unless the row really is this
    ''' type.
    ''' </summary>
    Public Delegate Sub M_HtsChokaKoseigakuMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsChokaKoseigakuMeisaiRowChangeEvent)
    Public Class M_HtsChokaKoseigakuMeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsChokaKoseigakuMeisaiRow)
        Public Sub New(ByVal row As M_HtsChokaKoseigakuMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsIryoHojinKeisanshoData
    ''' <summary>
    ''' For M_HtsIryoHojinKeisanshoRow; the constructor adds nothing beyond the base call, so any
    ''' behaviour of the event comes from TypedRowChangeEvent.
    ''' </summary>
    Public Delegate Sub M_HtsIryoHojinKeisanshoRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsIryoHojinKeisanshoRowChangeEvent)
    Public Class M_HtsIryoHojinKeisanshoRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsIryoHojinKeisanshoRow)
        Public Sub New(ByVal row As M_HtsIryoHojinKeisanshoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsJigyoListMeisaiData
    ''' <summary>
    ''' Handler for M_HtsJigyoListMeisaiRow changes, with sender first and the typed event second,
    ''' the same order every delegate in this file uses.
    ''' </summary>
    Public Delegate Sub M_HtsJigyoListMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsJigyoListMeisaiRowChangeEvent)
    Public Class M_HtsJigyoListMeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsJigyoListMeisaiRow)
        Public Sub New(ByVal row As M_HtsJigyoListMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsTokubetsuKojoMeisaiData
    ''' <summary>
    ''' Event pair for M_HtsTokubetsuKojoMeisaiRow; both types are Public, so callers in other
    ''' assemblies can also declare handlers of this type.
    ''' </summary>
    Public Delegate Sub M_HtsTokubetsuKojoMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsTokubetsuKojoMeisaiRowChangeEvent)
    Public Class M_HtsTokubetsuKojoMeisaiRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsTokubetsuKojoMeisaiRow)
        Public Sub New(ByVal row As M_HtsTokubetsuKojoMeisaiRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB06x05x02Data
    ''' <summary>
    ''' For M_HtsWB06x05x02Row; the WB06 types here are separate from the B06 types above, and their
    ''' handlers are not interchangeable.
    ''' </summary>
    Public Delegate Sub M_HtsWB06x05x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB06x05x02RowChangeEvent)
    Public Class M_HtsWB06x05x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB06x05x02Row)
        Public Sub New(ByVal row As M_HtsWB06x05x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB08x02Data
    ''' <summary>
    ''' Handler delegate for M_HtsWB08x02Row changes; invoking it with no handlers attached is the
    ''' raiser's concern, since nothing here checks for that.
    ''' </summary>
    Public Delegate Sub M_HtsWB08x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB08x02RowChangeEvent)
    Public Class M_HtsWB08x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB08x02Row)
        Public Sub New(ByVal row As M_HtsWB08x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB09x02Data
    ''' <summary>
    ''' For M_HtsWB09x02Row; the event takes its row and action only through the constructor, which
    ''' declares no defaults, so both must be supplied.
    ''' </summary>
    Public Delegate Sub M_HtsWB09x02RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB09x02RowChangeEvent)
    Public Class M_HtsWB09x02RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB09x02Row)
        Public Sub New(ByVal row As M_HtsWB09x02Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB12x13Data
    ''' <summary>
    ''' Delegate and event for M_HtsWB12x13Row; the event class is created fresh for each change, as
    ''' its only constructor requires the changed row.
    ''' </summary>
    Public Delegate Sub M_HtsWB12x13RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB12x13RowChangeEvent)
    Public Class M_HtsWB12x13RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB12x13Row)
        Public Sub New(ByVal row As M_HtsWB12x13Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB13x05Data
    ''' <summary>
    ''' For M_HtsWB13x05Row; as with every block here, the delegate's e parameter names the event
    ''' class declared right after it.
    ''' </summary>
    Public Delegate Sub M_HtsWB13x05RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB13x05RowChangeEvent)
    Public Class M_HtsWB13x05RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB13x05Row)
        Public Sub New(ByVal row As M_HtsWB13x05Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB16x09Data
    ''' <summary>
    ''' Handler for M_HtsWB16x09Row changes; it is unrelated to the B16 delegates above, so the
    ''' compiler rejects binding their handlers here.
    ''' </summary>
    Public Delegate Sub M_HtsWB16x09RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB16x09RowChangeEvent)
    Public Class M_HtsWB16x09RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB16x09Row)
        Public Sub New(ByVal row As M_HtsWB16x09Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWB17x04Data
    ''' <summary>
    ''' For M_HtsWB17x04Row; the action values come from System.Data.DataRowAction, named with
    ''' Global here so a local System namespace cannot shadow it.
    ''' </summary>
    Public Delegate Sub M_HtsWB17x04RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWB17x04RowChangeEvent)
    Public Class M_HtsWB17x04RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWB17x04Row)
        Public Sub New(ByVal row As M_HtsWB17x04Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsWC07x03Data
    ''' <summary>
    ''' Event pair for M_HtsWC07x03Row, separate from the C07 types earlier in this file despite the
    ''' similar stem.
    ''' </summary>
    Public Delegate Sub M_HtsWC07x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsWC07x03RowChangeEvent)
    Public Class M_HtsWC07x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsWC07x03Row)
        Public Sub New(ByVal row As M_HtsWC07x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsY06x04x03Data
    ''' <summary>
    ''' Handler for M_HtsY06x04x03Row; the Y06 row type is distinct from the C06x04x03 row above, so
    ''' each has its own delegate and event.
    ''' </summary>
    Public Delegate Sub M_HtsY06x04x03RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsY06x04x03RowChangeEvent)
    Public Class M_HtsY06x04x03RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsY06x04x03Row)
        Public Sub New(ByVal row As M_HtsY06x04x03Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsYoteiDofukenData
    ''' <summary>
    ''' For M_HtsYoteiDofukenRow; the constructor forwards the row and action unchanged, so the
    ''' event carries the same row reference that was changed.
    ''' </summary>
    Public Delegate Sub M_HtsYoteiDofukenRowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsYoteiDofukenRowChangeEvent)
    Public Class M_HtsYoteiDofukenRowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsYoteiDofukenRow)
        Public Sub New(ByVal row As M_HtsYoteiDofukenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

Partial Public Class HtsYoteiDofukenSono2Data
    ''' <summary>
    ''' Handler for M_HtsYoteiDofukenSono2Row, separate from M_HtsYoteiDofukenRow in the block
    ''' above; each DataSet keeps its own typed pair.
    ''' </summary>
    Public Delegate Sub M_HtsYoteiDofukenSono2RowChangeEventHandler(ByVal sender As Object, ByVal e As M_HtsYoteiDofukenSono2RowChangeEvent)
    Public Class M_HtsYoteiDofukenSono2RowChangeEvent
        Inherits TypedRowChangeEvent(Of M_HtsYoteiDofukenSono2Row)
        Public Sub New(ByVal row As M_HtsYoteiDofukenSono2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class

End Namespace
