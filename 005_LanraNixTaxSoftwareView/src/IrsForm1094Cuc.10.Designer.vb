Partial Class IrsForm1094Cuc
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents NovSection4980hCount As TextBox
    Friend WithEvents OctSection4980hCount As TextBox
    Friend WithEvents SepSection4980hCount As TextBox
    Friend WithEvents AugSection4980hCount As TextBox
    Friend WithEvents JulySection4980hCount As TextBox
    Friend WithEvents JuneSection4980hCount As TextBox
    Friend WithEvents MaySection4980hCount As TextBox
    Friend WithEvents AprSection4980hCount As TextBox
    Friend WithEvents MarSection4980hCount As TextBox
    Friend WithEvents FebSection4980hCount As TextBox
    Friend WithEvents JanSection4980hCount As TextBox
    Friend WithEvents DecEssentialOfferNo As CheckBox
    Friend WithEvents DecEssentialOfferYes As CheckBox
    Friend WithEvents NovEssentialOfferNo As CheckBox
    Friend WithEvents NovEssentialOfferYes As CheckBox
    Friend WithEvents JulyEssentialOfferNo As CheckBox
    Friend WithEvents SepEssentialOfferYes As CheckBox
    Friend WithEvents SepEssentialOfferNo As CheckBox
    Friend WithEvents OctEssentialOfferYes As CheckBox
    Friend WithEvents OctEssentialOfferNo As CheckBox
    Friend WithEvents AugEssentialOfferYes As CheckBox
    Friend WithEvents AugEssentialOfferNo As CheckBox
    Friend WithEvents JulyEssentialOfferYes As CheckBox
    Friend WithEvents JuneEssentialOfferNo As CheckBox
    Friend WithEvents JuneEssentialOfferYes As CheckBox
    Friend WithEvents MayEssentialOfferNo As CheckBox
    Friend WithEvents MayEssentialOfferYes As CheckBox
    Friend WithEvents AprEssentialOfferNo As CheckBox
    Friend WithEvents AprEssentialOfferYes As CheckBox
    Friend WithEvents MarEssentialOfferNo As CheckBox
    Friend WithEvents MarEssentialOfferYes As CheckBox
    Friend WithEvents FebEssentialOfferNo As CheckBox
    Friend WithEvents FebEssentialOfferYes As CheckBox
    Friend WithEvents JanEssentialOfferNo As CheckBox
    Friend WithEvents AllEssentialOfferNo As CheckBox
    Friend WithEvents JanEssentialOfferYes As CheckBox
    Friend WithEvents AllEssentialOfferYes As CheckBox
End Class
