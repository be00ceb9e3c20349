Partial Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    Friend WithEvents Label40 As Label
    Friend WithEvents MaterialButton8 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Label41 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents MaterialCard11 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents MaterialButton9 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents Label50 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents MaterialCard12 As MaterialSkin.Controls.MaterialCard
    Friend WithEvents Label56 As Label
    Friend WithEvents MaterialButton10 As MaterialSkin.Controls.MaterialButton
    Friend WithEvents PushToPcDel As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents PushToPc As MaterialSkin.Controls.MaterialSwitch
    Friend WithEvents Label46 As Label
    Friend WithEvents LogInfo As MaterialSkin.Controls.MaterialButton
End Class
