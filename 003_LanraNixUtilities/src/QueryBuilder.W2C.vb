Partial Public Class QueryBuilder

    ''' <summary>
    ''' The finished W-2C rows with the recipient as PERSID, which GetW3CTaxDataForPrinting and
    ''' GetW3CTaxStatesByFilerForPrint read. Run on the first start with the other view scripts; like
    ''' them it drops the view first, so the view (or a placeholder) must exist before it runs.
    ''' </summary>
    Public Shared Function CreateViewW2C() As String
        Return "DROP VIEW viewFormW2CPerRecipientPerFiler;
        CREATE VIEW viewFormW2CPerRecipientPerFiler AS
            SELECT w2c.*, w2c.RecipientId AS PERSID FROM IrsFormDataW2C w2c WHERE w2c.IsFinished = 1;"
    End Function

End Class
