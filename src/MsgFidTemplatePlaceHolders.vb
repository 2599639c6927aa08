' Holds six placeholder token strings. The customer and card values drop Fid from the constant
' name, so Placeholder_TesseraFid_Codice is "Tessera_Codice", and text being matched must use the
' values, not the constant names.
Namespace Sydadex.Base
Public Module MsgFidTemplatePlaceHolders

    Public Const Placeholder_ClienteFid_Nome = "Cliente_Nome"
    Public Const Placeholder_ClienteFid_Cognome = "Cliente_Cognome"
    Public Const Placeholder_ClienteFid_DescrTitolo = "Cliente_DescrTitolo"

    Public Const Placeholder_TesseraFid_Codice = "Tessera_Codice"

    Public Const Placeholder_CouponFid_Code = "CouponFid_Code"
    Public Const Placeholder_CouponFid_QRCodeImg = "CouponFid_QRCodeImg"

End Module
End Namespace
