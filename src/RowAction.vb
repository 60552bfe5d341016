''' <summary>Which period options the entry form offers for the current row (MainForm8.BindPeriodOptions).</summary>
Public Enum RowAction
    None
    Debit
    Credit
    CashOnly
    All
End Enum

''' <summary>What the entry form's lookup column is bound for (MainForm8.BindLookupColumn).</summary>
Public Enum SaveTrigger
    NewRecord
    ExtraItems
End Enum
