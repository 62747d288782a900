' The designer part the first commit lacks: the report's bands, and in them the declared labels, each bound to the
' vwFilers field it is named after, with rpt_PayerInfo's captions for the same fields; positions and fonts were not kept.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI

Partial Class rpt_PayerList

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TopMarginBand1 = New TopMarginBand() With {.Name = "TopMarginBand1", .HeightF = 50.0!}
        Me.BottomMarginBand1 = New BottomMarginBand() With {.Name = "BottomMarginBand1", .HeightF = 37.0!}
        Me.TxtTitle = New XRLabel() With {.Name = "TxtTitle", .Text = "List of Payers", .LocationFloat = New PointFloat(109.84!, 10.0!)}
        Me.txtDate = Bound("txtDate", "Today()", 600.0!, 10.0!)
        Me.txtDate.TextFormatString = "{0:MM/dd/yyyy}"
        Me.PageHeaderBand1 = New PageHeaderBand() With {.Name = "PageHeaderBand1", .HeightF = 65.0!}
        Me.PageHeaderBand1.Controls.AddRange(New XRControl() {Me.TxtTitle, Me.txtDate})
        Me.Textbox4 = New XRLabel() With {.Name = "Textbox4", .Text = "Name:", .LocationFloat = New PointFloat(0.0!, 5.0!)}
        Me.Textbox5 = New XRLabel() With {.Name = "Textbox5", .Text = "Address:", .LocationFloat = New PointFloat(0.0!, 45.0!)}
        Me.Textbox3 = New XRLabel() With {.Name = "Textbox3", .Text = "Tax Id:", .LocationFloat = New PointFloat(350.0!, 5.0!)}
        Me.Textbox6 = New XRLabel() With {.Name = "Textbox6", .Text = "Office Code:", .LocationFloat = New PointFloat(500.0!, 5.0!)}
        Me.Textbox8 = New XRLabel() With {.Name = "Textbox8", .Text = "Payer Type:", .LocationFloat = New PointFloat(350.0!, 25.0!)}
        Me.Textbox7 = New XRLabel() With {.Name = "Textbox7", .Text = "Contact Info:", .LocationFloat = New PointFloat(350.0!, 45.0!)}
        Me.name1 = Bound("name1", "[name1]", 10.0!, 5.0!)
        Me.name2 = Bound("name2", "[name2]", 10.0!, 25.0!)
        Me.TaxId = Bound("TaxId", "[TaxId]", 400.0!, 5.0!)
        Me.location = Bound("location", "[location]", 550.0!, 5.0!)
        Me.address1 = Bound("address1", "Trim([address1] + ' ' + [address2])", 10.0!, 45.0!)
        Me.city = Bound("city", "[city] + ', ' + [state] + ' ' + [zip]", 10.0!, 65.0!)
        Me.Type = Bound("Type", "[Type]", 400.0!, 25.0!)
        Me.Kind = Bound("Kind", "[Kind]", 550.0!, 25.0!)
        Me.contactname = Bound("contactname", "[contactname]", 400.0!, 45.0!)
        Me.Phone = Bound("Phone", "[Phone]", 400.0!, 65.0!)
        Me.CompContactEmail = Bound("CompContactEmail", "[CompContactEmail]", 550.0!, 65.0!)
        Me.DetailBand1 = New DetailBand() With {.Name = "DetailBand1", .HeightF = 90.0!}
        Me.DetailBand1.Controls.AddRange(New XRControl() {Me.Textbox4, Me.Textbox5, Me.Textbox3, Me.Textbox6, Me.Textbox8, Me.Textbox7, Me.name1, Me.name2, Me.TaxId, Me.location, Me.address1, Me.city, Me.Type, Me.Kind, Me.contactname, Me.Phone, Me.CompContactEmail})
        Me.XrPageInfo1 = New XRPageInfo() With {.Name = "XrPageInfo1", .TextFormatString = "Page {0} of {1}", .LocationFloat = New PointFloat(550.0!, 10.0!)}
        Me.PageFooterBand1 = New PageFooterBand() With {.Name = "PageFooterBand1", .HeightF = 50.0!}
        Me.PageFooterBand1.Controls.Add(Me.XrPageInfo1)
        Me.Textbox12 = Bound("Textbox12", "'Total Payers: ' + sumCount([Id])", 10.0!, 10.0!)
        Me.ReportFooter = New ReportFooterBand() With {.Name = "ReportFooter", .HeightF = 45.0!}
        Me.ReportFooter.Controls.Add(Me.Textbox12)
        Me.Bands.AddRange(New Band() {Me.TopMarginBand1, Me.BottomMarginBand1, Me.DetailBand1, Me.PageHeaderBand1, Me.PageFooterBand1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 37)
    End Sub

    Private Shared Function Bound(name As String, expression As String, x As Single, y As Single) As XRLabel
        Dim label As New XRLabel() With {.Name = name, .LocationFloat = New PointFloat(x, y)}
        label.ExpressionBindings.Add(New ExpressionBinding("BeforePrint", "Text", expression))
        Return label
    End Function

End Class
