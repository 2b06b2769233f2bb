''' <summary>
''' The group deposit or withdrawal with one default amount for every ticked account: the form of
''' variz_bardasht_group, with its default-amount box shown instead of an amount per account.
''' </summary>
Public Class variz_bardasht_group2
    Protected Overrides ReadOnly Property pishfarz As Boolean
        Get
            Return True
        End Get
    End Property
End Class
