' Holds one invoice line as independent auto-implemented properties with no logic, validation or
' computed values, so callers must keep related values consistent themselves.
Namespace NorsanoLibrary.Data.Model
    ''' <summary>
    ''' Any code can read and write every property, and a new instance starts with Nothing in each
    ''' String, 0 in each number and False in each Boolean.
    ''' </summary>
    Public Class INVOICEDETAIL

        Public Property AdviserName As String

        Public Property AdvisorCode As String

        ''' <summary>
        ''' AmountIncludingVAT and AmountIncludingVATACY are stored separately, and setting one
        ''' never changes the other; the same holds for every ACY pair below.
        ''' </summary>
        Public Property AmountIncludingVAT As Decimal

        Public Property AmountIncludingVATACY As Decimal

        Public Property Area As String

        Public Property BranchCode As String

        Public Property CostPerUnit As Decimal

        Public Property CostPerUnitACY As Decimal

        ''' <summary>
        ''' A DateTime property such as CreationDate stays at DateTime.MinValue if never assigned,
        ''' so an unset date cannot be told apart from that value.
        ''' </summary>
        Public Property CreationDate As DateTime

        Public Property Currency As String

        ''' <summary>
        ''' CurrencyFactor is not applied inside the class, and no ACY value is derived from it.
        ''' </summary>
        Public Property CurrencyFactor As Decimal

        Public Property CustomerVendorNo As String

        Public Property CustomerVendorType As Integer

        Public Property DamageDocumentNo As String

        Public Property DbName As String

        Public Property DepartmentCode As String

        Public Property DetailId As String

        Public Property DiscountAmount As Decimal

        Public Property DiscountAmountACY As Decimal

        ''' <summary>
        ''' DiscountRate is kept apart from DiscountAmount, and neither is computed from the other
        ''' here.
        ''' </summary>
        Public Property DiscountRate As Decimal

        Public Property DocumentLineNo As Integer

        Public Property DocumentNo As String

        Public Property FCCode As String

        Public Property HeaderId As String

        Public Property ImporterCompany As String

        Public Property ImporterOrderNo As String

        Public Property IntegrationKey As String

        Public Property InvoiceMileage As Integer

        Public Property IsCancel As Boolean

        Public Property IsEInvoice As Boolean

        Public Property IsGreyMarket As Boolean

        Public Property IsReverseRecord As Boolean

        Public Property IsTevkifat As Boolean

        Public Property IsWarrantySplit As Boolean

        Public Property ItemComment As String

        Public Property ItemDescription As String

        Public Property ItemNo As String

        Public Property LineType As Integer

        Public Property MakeCode As String

        Public Property ModelCode As String

        Public Property ModelDescription As String

        Public Property ModelYear As String

        Public Property NetAmount As Decimal

        Public Property NetAmountACY As Decimal

        Public Property OrderDate As DateTime

        Public Property OrderNo As String

        Public Property OwnerName As String

        Public Property OwnerNo As String

        Public Property PartType As String

        Public Property PickupDate As DateTime

        Public Property Plate As String

        Public Property Portion As Integer

        Public Property PostingDate As DateTime

        Public Property PricePerUnit As Decimal

        Public Property PricePerUnitACY As Decimal

        ''' <summary>
        ''' Quantity holds only whole counts, and TotalPrice is not recomputed from it; with
        ''' Quantity 3 and PricePerUnit 10, TotalPrice keeps whatever value was assigned.
        ''' </summary>
        Public Property Quantity As Integer

        Public Property ReasonForVat As String

        Public Property SplitCode As String

        Public Property SplitGroup As String

        Public Property SplitGroupText As String

        Public Property TotalCost As Decimal

        Public Property TotalCostACY As Decimal

        Public Property TotalPrice As Decimal

        Public Property TotalPriceACY As Decimal

        Public Property UnitOfMeasureCode As String

        Public Property UserID As String

        Public Property VIN As String

        ''' <summary>
        ''' VatRatio is an Integer, so the caller must round any fractional ratio before storing it.
        ''' </summary>
        Public Property VatRatio As Integer

        Public Property VehicleMakeCode As String

        Public Property VehicleRegistrationDate As DateTime

    End Class
End Namespace
