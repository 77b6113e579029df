' Stand-in for the host's interface library (Fennoren.Shopaid.Interfaces): the print plug-in
' contract the host calls, and the option names Zalvivio reads.
Namespace Shopaid.Interfaces

    ''' <summary>A transfer-out print plug-in: the host sets the properties, then calls CreatePrint.</summary>
    Public Interface ITOPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property ImagePath() As String
        Property Mode() As String
        Property StoreCode() As Int32
        Property TerminalNumber() As Int32
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property ToStoreCode() As Integer
        Property Type() As String
    End Interface

    Public Enum OptionTypes
        Store = 1
    End Enum

    Public Class OptionCodes
        Public Enum Store
            Precision = 11
            MRPPrecision = 12
        End Enum
    End Class

    Public Class OptionValues
        Public Enum ShowPricePrecision
            No = 0
            Yes = 1
        End Enum
    End Class

End Namespace
