Partial Class DataSet1
    ''' <summary>
    ''' Each of these nested classes only inherits EventArgs and declares no members of its own, so
    ''' an instance carries no row, action or other data; code outside DataSet1 refers to them as
    ''' DataSet1 followed by the class name.
    ''' </summary>
    Public Class POSTransactionsRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class POSTransaction_DetailRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class POSTransaction_PaymentMethodRowChangeEvent : Inherits Global.System.EventArgs : End Class
    ''' <summary>
    ''' This is a separate type from POSTransaction_DetailRowChangeEvent above, so an instance of
    ''' one cannot be passed where the other is declared.
    ''' </summary>
    Public Class POS_transactions_DetailRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class PriceList_masterRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class Price_List_DetailRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class CCP_Reservation_RadiologyRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class CCP_Reservation_MedicineRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class CCP_Reservation_MedicalExamRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class DeliveryRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class dtbloginRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class Sales_rep_cust_MasterRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class Sales_rep_Cust_DetailRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class Visit_history_masterRowChangeEvent : Inherits Global.System.EventArgs : End Class
    Public Class Visit_history_detailRowChangeEvent : Inherits Global.System.EventArgs : End Class
    ''' <summary>
    ''' Visual Basic ignores case in identifiers but counts underscores, so this name declares a
    ''' type distinct from POSTransactionsRowChangeEvent above rather than clashing with it.
    ''' </summary>
    Public Class POS_TransactionsRowChangeEvent : Inherits Global.System.EventArgs : End Class
End Class
