''' <summary>
''' Combo loads itself via CustomersBO.FillAllRecords, showing cust_LastName, value cust_pk.
''' </summary>
Public Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

End Class
