Partial Class frmNcdAdmin2
    Inherits System.Windows.Forms.Form

    Friend WithEvents MirXR8x_Ethernet As System.Windows.Forms.Button
    Friend WithEvents MirXR2x_Ethernet As System.Windows.Forms.Button
    Friend WithEvents MirXR4x_Ethernet As System.Windows.Forms.Button
    Friend WithEvents MirXR1x_Ethernet As System.Windows.Forms.Button

    Friend WithEvents MirXR8x_S3B As System.Windows.Forms.Button
    Friend WithEvents MirXR2x_S3B As System.Windows.Forms.Button
    Friend WithEvents MirXR4x_S3B As System.Windows.Forms.Button
    Friend WithEvents MirXR1x_S3B As System.Windows.Forms.Button

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents MirCR8x_Wired_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR2x_Wired_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR4x_Wired_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR1x_Wired_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCC8x_Wired_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC2x_Wired_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC4x_Wired_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC1x_Wired_Sender As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents MirCR8x_Ethernet_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR2x_Ethernet_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR1x_Ethernet_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR4x_Ethernet_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCC8x_Etherent_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC2x_Etherent_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC4x_Etherent_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCC1x_Etherent_Sender As System.Windows.Forms.Button
    Friend WithEvents MirCGroup As System.Windows.Forms.GroupBox
    Friend WithEvents MirCR8x_S3B_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR2x_S3B_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR4x_S3B_Receiver As System.Windows.Forms.Button
    Friend WithEvents MirCR1x_S3B_Receiver As System.Windows.Forms.Button
    Friend WithEvents MIRCC8x_S3B_Sender As System.Windows.Forms.Button
    Friend WithEvents MIRCC2x_S3B_Sender As System.Windows.Forms.Button
    Friend WithEvents MIRCC4x_S3B_Sender As System.Windows.Forms.Button
    Friend WithEvents MIRCC1x_S3B_Sender As System.Windows.Forms.Button

    Friend WithEvents ProXR As System.Windows.Forms.TabPage
    Friend WithEvents ProXRLite_Group As System.Windows.Forms.GroupBox
    Friend WithEvents R8xPL_ZigBee As System.Windows.Forms.Button
    Friend WithEvents R4xPL_ZigBee As System.Windows.Forms.Button
    Friend WithEvents R2xPL_ZigBee As System.Windows.Forms.Button
    Friend WithEvents R1xPL_ZigBee As System.Windows.Forms.Button
    Friend WithEvents R8xPL_WiFi As System.Windows.Forms.Button
    Friend WithEvents R4xPL_WiFi As System.Windows.Forms.Button
    Friend WithEvents R2xPL_WiFi As System.Windows.Forms.Button
    Friend WithEvents R1xPL_WiFi As System.Windows.Forms.Button

End Class
