' Prepares the 1094-C entry control when it loads. It applies the shared color styling, disables
' the ALE, monthly and Name/EIN row controls, and resets BChange to False. It then attaches change
' events and shows the software tax year. The order matters: every control is disabled and BChange
' is reset before any handler is attached, so nothing done up to that point reaches
' CheckBox_CheckedChanged or TextBox_TextChanged. After wiring, every watched check box and text
' box change flows through those two shared handlers, which receive the changed control as the
' sender. This includes values set in code on disabled controls.
Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The steps below run in a fixed sequence: color styling first, then the Enabled flags, then
    ''' handler wiring through SetEventHandlers, and the year label last. Moving SetEventHandlers
    ''' above the disabling pass or the BChange reset would let those earlier steps reach the shared
    ''' handlers.
    ''' </summary>
    Private Sub IrsFor1094CUC_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' Both style passes run before any Enabled flag is changed, so they see each control in
        ' the state the designer created it with. The form-level pass runs before the per-control
        ' pass.
        Utilities.View.WinForms.Style.ChangeFormColors(Me)
        Utilities.View.WinForms.Style.ChangeControlColors(Me)
        ' Disabling blocks user input only. In WinForms a disabled check box or text box still
        ' raises CheckedChanged or TextChanged when its value is set in code, so the handlers
        ' attached below still fire for the disabled controls that are wired. Every control
        ' disabled here stays disabled until code sets Enabled back to True.
        Me.Reserved.Enabled = False
        Me.IsALENo.Enabled = False
        Me.IsALEYes.Enabled = False
        Me.IsQualifying.Enabled = False
        Me.IsReserved.Enabled = False
        Me.Is4980h.Enabled = False
        Me.Is98percent.Enabled = False
        Me.TotalALE.Enabled = False
        ' The monthly grid is disabled in the same five-control pattern for All and for each of
        ' the twelve months: EssentialOfferYes, EssentialOfferNo, ALEmemberCount,
        ' Section4980hCount and AggregatedGroup. That is 13 rows of 5, or 65 controls, and a new
        ' control added to one month should be added to every row here and in SetEventHandlers.
        Me.AllEssentialOfferYes.Enabled = False
        Me.AllEssentialOfferNo.Enabled = False
        Me.AllALEmemberCount.Enabled = False
        Me.AllSection4980hCount.Enabled = False
        Me.AllAggregatedGroup.Enabled = False
        Me.JanEssentialOfferYes.Enabled = False
        Me.JanEssentialOfferNo.Enabled = False
        Me.JanALEmemberCount.Enabled = False
        Me.JanSection4980hCount.Enabled = False
        Me.JanAggregatedGroup.Enabled = False
        Me.FebEssentialOfferYes.Enabled = False
        Me.FebEssentialOfferNo.Enabled = False
        Me.FebALEmemberCount.Enabled = False
        Me.FebSection4980hCount.Enabled = False
        Me.FebAggregatedGroup.Enabled = False
        Me.MarEssentialOfferYes.Enabled = False
        Me.MarEssentialOfferNo.Enabled = False
        Me.MarALEmemberCount.Enabled = False
        Me.MarSection4980hCount.Enabled = False
        Me.MarAggregatedGroup.Enabled = False
        Me.AprEssentialOfferYes.Enabled = False
        Me.AprEssentialOfferNo.Enabled = False
        Me.AprALEmemberCount.Enabled = False
        Me.AprSection4980hCount.Enabled = False
        Me.AprAggregatedGroup.Enabled = False
        Me.MayEssentialOfferYes.Enabled = False
        Me.MayEssentialOfferNo.Enabled = False
        Me.MayALEmemberCount.Enabled = False
        Me.MaySection4980hCount.Enabled = False
        Me.MayAggregatedGroup.Enabled = False
        ' The month prefixes are Jan, Feb, Mar, Apr, May, June, July, Aug, Sep, Oct, Nov and Dec.
        ' June and July are spelled out, so a search or rename by three-letter prefix misses those
        ' two rows.
        Me.JuneEssentialOfferYes.Enabled = False
        Me.JuneEssentialOfferNo.Enabled = False
        Me.JuneALEmemberCount.Enabled = False
        Me.JuneSection4980hCount.Enabled = False
        Me.JuneAggregatedGroup.Enabled = False
        Me.JulyEssentialOfferYes.Enabled = False
        Me.JulyEssentialOfferNo.Enabled = False
        Me.JulyALEmemberCount.Enabled = False
        Me.JulySection4980hCount.Enabled = False
        Me.JulyAggregatedGroup.Enabled = False
        Me.AugEssentialOfferYes.Enabled = False
        Me.AugEssentialOfferNo.Enabled = False
        Me.AugALEmemberCount.Enabled = False
        Me.AugSection4980hCount.Enabled = False
        Me.AugAggregatedGroup.Enabled = False
        Me.SepEssentialOfferYes.Enabled = False
        Me.SepEssentialOfferNo.Enabled = False
        Me.SepALEmemberCount.Enabled = False
        Me.SepSection4980hCount.Enabled = False
        Me.SepAggregatedGroup.Enabled = False
        Me.OctEssentialOfferYes.Enabled = False
        Me.OctEssentialOfferNo.Enabled = False
        Me.OctALEmemberCount.Enabled = False
        Me.OctSection4980hCount.Enabled = False
        Me.OctAggregatedGroup.Enabled = False
        Me.NovEssentialOfferYes.Enabled = False
        Me.NovEssentialOfferNo.Enabled = False
        Me.NovALEmemberCount.Enabled = False
        Me.NovSection4980hCount.Enabled = False
        Me.NovAggregatedGroup.Enabled = False
        Me.DecEssentialOfferYes.Enabled = False
        Me.DecEssentialOfferNo.Enabled = False
        Me.DecALEmemberCount.Enabled = False
        Me.DecSection4980hCount.Enabled = False
        Me.DecAggregatedGroup.Enabled = False
        ' Name36 through Name65 form thirty numbered rows. A row added or removed must be matched
        ' here, in the EIN block below, and in both Name and EIN AddHandler lines. Otherwise the
        ' row stays editable or its edits never reach TextBox_TextChanged.
        Me.Name36.Enabled = False
        Me.Name37.Enabled = False
        Me.Name38.Enabled = False
        Me.Name39.Enabled = False
        Me.Name40.Enabled = False
        Me.Name41.Enabled = False
        Me.Name42.Enabled = False
        Me.Name43.Enabled = False
        Me.Name44.Enabled = False
        Me.Name45.Enabled = False
        Me.Name46.Enabled = False
        Me.Name47.Enabled = False
        Me.Name48.Enabled = False
        Me.Name49.Enabled = False
        Me.Name50.Enabled = False
        Me.Name51.Enabled = False
        Me.Name52.Enabled = False
        Me.Name53.Enabled = False
        Me.Name54.Enabled = False
        Me.Name55.Enabled = False
        Me.Name56.Enabled = False
        Me.Name57.Enabled = False
        Me.Name58.Enabled = False
        Me.Name59.Enabled = False
        Me.Name60.Enabled = False
        Me.Name61.Enabled = False
        Me.Name62.Enabled = False
        Me.Name63.Enabled = False
        Me.Name64.Enabled = False
        Me.Name65.Enabled = False
        ' EIN36 through EIN65 match the Name rows one-to-one by number. SetEventHandlers wires
        ' each pair together, for example Name42 then EIN42.
        Me.EIN36.Enabled = False
        Me.EIN37.Enabled = False
        Me.EIN38.Enabled = False
        Me.EIN39.Enabled = False
        Me.EIN40.Enabled = False
        Me.EIN41.Enabled = False
        Me.EIN42.Enabled = False
        Me.EIN43.Enabled = False
        Me.EIN44.Enabled = False
        Me.EIN45.Enabled = False
        Me.EIN46.Enabled = False
        Me.EIN47.Enabled = False
        Me.EIN48.Enabled = False
        Me.EIN49.Enabled = False
        Me.EIN50.Enabled = False
        Me.EIN51.Enabled = False
        Me.EIN52.Enabled = False
        Me.EIN53.Enabled = False
        Me.EIN54.Enabled = False
        Me.EIN55.Enabled = False
        Me.EIN56.Enabled = False
        Me.EIN57.Enabled = False
        Me.EIN58.Enabled = False
        Me.EIN59.Enabled = False
        Me.EIN60.Enabled = False
        Me.EIN61.Enabled = False
        Me.EIN62.Enabled = False
        Me.EIN63.Enabled = False
        Me.EIN64.Enabled = False
        Me.EIN65.Enabled = False

        ' BChange is reset before SetEventHandlers runs, so it is False at the moment the shared
        ' handlers are first attached. No styling or disabling step above can be seen by those
        ' handlers.
        BChange = False
        ' Handlers are attached only after the disabling pass. Calling SetEventHandlers a second
        ' time would add each delegate again, so every later change would run its shared handler
        ' twice.
        SetEventHandlers()
        ' The year label is set last. lblFormYear is not among the wired controls, so this
        ' assignment does not reach TextBox_TextChanged.
        lblFormYear.Text = ViewModel.BaseVm.SoftwareTaxYear
    End Sub

    ''' <summary>
    ''' Wires each watched control to one of two shared handlers: check boxes to
    ''' CheckBox_CheckedChanged and text boxes to TextBox_TextChanged. There is no method per field,
    ''' so a handler receives the changed control as eventSender. It must use that argument to tell
    ''' fields apart.
    ''' </summary>
    Private Sub SetEventHandlers()
        ' IsAuthoritative is wired, but unlike the other check boxes in this method, Load leaves
        ' it enabled, so the user can change it directly.
        AddHandler IsAuthoritative.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)

        ' TotalALE is disabled in Load yet still watched, so a value written to it from code
        ' raises TextChanged and reaches the shared text handler.
        AddHandler Me.TotalALE.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)

        ' Reserved, IsReserved and Is4980h are disabled in Load but get no handler in this method,
        ' so changes to them never reach CheckBox_CheckedChanged or TextBox_TextChanged.
        AddHandler IsALEYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler IsALENo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler IsQualifying.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler Is98percent.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)

        ' ContactTitle is the other watched control that Load leaves enabled. User typing here
        ' reaches TextBox_TextChanged on each keystroke.
        AddHandler ContactTitle.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)

        ' For All and for each month, only the three check boxes per row are wired here:
        ' EssentialOfferYes, EssentialOfferNo and AggregatedGroup. That is 39 subscriptions. The
        ' two count text boxes of the same rows are wired further down.
        AddHandler AllEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AllEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AllAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JanEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JanEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JanAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler FebEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler FebEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler FebAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MarEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MarEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MarAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AprEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AprEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AprAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MayEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MayEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler MayAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JuneEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JuneEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JuneAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JulyEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JulyEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler JulyAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AugEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AugEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler AugAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler SepEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler SepEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler SepAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler OctEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler OctEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler OctAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler NovEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler NovEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler NovAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler DecEssentialOfferYes.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler DecEssentialOfferNo.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)
        AddHandler DecAggregatedGroup.CheckedChanged, New EventHandler(AddressOf CheckBox_CheckedChanged)

        ' The two count boxes per row go to the text handler, Section4980hCount before
        ' ALEmemberCount, giving 26 subscriptions for All plus twelve months. Attachment order has
        ' no effect on which handler runs, because each control raises its own event.
        AddHandler Me.AllSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.AllALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JanSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JanALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.FebSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.FebALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.MarSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.MarALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.AprSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.AprALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.MaySection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.MayALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JuneSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JuneALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JulySection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.JulyALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.AugSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.AugALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.SepSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.SepALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.OctSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.OctALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.NovSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.NovALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.DecSection4980hCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.DecALEmemberCount.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)

        ' Name and EIN rows are wired in interleaved pairs, Name36 and EIN36 up to Name65 and
        ' EIN65. That is 60 subscriptions, all to TextBox_TextChanged, and it matches the 30 Name
        ' and 30 EIN controls disabled in Load.
        AddHandler Me.Name36.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN36.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name37.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN37.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name38.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN38.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name39.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN39.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name40.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN40.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name41.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN41.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name42.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN42.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name43.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN43.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name44.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN44.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name45.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN45.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name46.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN46.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name47.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN47.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name48.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN48.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name49.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN49.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name50.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN50.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name51.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN51.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name52.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN52.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name53.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN53.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name54.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN54.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name55.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN55.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name56.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN56.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name57.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN57.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name58.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN58.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name59.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN59.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name60.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN60.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name61.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN61.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name62.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN62.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name63.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN63.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name64.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN64.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.Name65.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)
        AddHandler Me.EIN65.TextChanged, New EventHandler(AddressOf TextBox_TextChanged)

    End Sub
End Class
