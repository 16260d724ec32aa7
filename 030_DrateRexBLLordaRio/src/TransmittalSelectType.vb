''' <summary>
''' Defines five options whose implicit Integer values run 0 to 4 in declaration order, so
''' reordering them changes their numbers.
''' </summary>
Public Enum TransmittalSelectType
    BatchSummary
    IndividualTransmittal
    TransmittalBatch
    TransmittalsByCounty
    MoratoriumBatch
End Enum
