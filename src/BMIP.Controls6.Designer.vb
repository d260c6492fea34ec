Partial Class BMIP
    Inherits System.Windows.Forms.Form

    Friend WithEvents Sd_user_08h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DAh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DFh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DEh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_7Eh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_0Dh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_04h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_12h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_FEh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_07h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_02h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_14h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_0Fh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_16h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_10h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_01h As System.Windows.Forms.Button
    Friend WithEvents btn_CmdUser As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_FBh As System.Windows.Forms.Button
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Sd_user_13h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_0Ch As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D4h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E4h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E3h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_0Bh As System.Windows.Forms.Button
    Friend WithEvents Sd_user_0Ah As System.Windows.Forms.Button
    Friend WithEvents Sd_user_06h As System.Windows.Forms.Button
    Friend WithEvents Sd_user_15h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DDh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DBh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D9h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D7h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D8h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D5h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D6h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D3h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D2h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_D1h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E0h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E2h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_E1h As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_DCh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_FAh As System.Windows.Forms.Button
    Friend WithEvents Sd_srvc_FCh As System.Windows.Forms.Button
End Class
