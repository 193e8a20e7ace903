Namespace My.Resources

    'Die Bilder aus Resources.resx; alle drei sind leere Platzhalterbilder.
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Tresorknacker.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Bild_Verloren() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bild_Verloren"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bild_Gewonnen() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Bild_Gewonnen"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property burglar_thief_mask_big_opened_safe_full_gold_coins_cash_money_6280_247() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("burglar_thief_mask_big_opened_safe_full_gold_coins_cash_money_6280_247"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
