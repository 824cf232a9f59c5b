Option Strict On
Option Explicit On


Namespace My.Resources

    '''<summary>
    '''  The project's pictures, read from Resources.resx. The art is missing: each one is a blank placeholder.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("AKB48_All_stars.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property rina_izuta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rina_izuta"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property anna_iriyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("anna_iriyama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property karen_iwata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("karen_iwata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ryoka_oshima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ryoka_oshima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tomomi_kasai() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tomomi_kasai"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rina_kawaei() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rina_kawaei"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ayaka_kikuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ayaka_kikuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property riho_kotani() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("riho_kotani"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property marina_kobayashi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("marina_kobayashi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sumire_sato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sumire_sato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property natski_sato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("natski_sato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mariko_shinoda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mariko_shinoda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property juri_takahashi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("juri_takahashi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minami_takahashi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minami_takahashi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yuuka_tano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yuuka_tano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tomomi_nakatsuka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tomomi_nakatsuka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shiori_nakamata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shiori_nakamata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property moeno_nito() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("moeno_nito"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sakiko_matsui() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sakiko_matsui"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ayaka_morikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ayaka_morikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yui_yokoyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yui_yokoyama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mayu_watanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mayu_watanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sayaka_akimoto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sayaka_akimoto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maria_abe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maria_abe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tomomi_itano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tomomi_itano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mayumi_uchida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mayumi_uchida"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yuko_oshima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yuko_oshima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rie_kitahara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rie_kitahara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property asuka_kuramochi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("asuka_kuramochi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kana_kobayashi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kana_kobayashi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miku_tanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miku_tanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miyu_takeuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miyu_takeuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property haruka_shimazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("haruka_shimazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mika_komori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mika_komori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property haruna_kojima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("haruna_kojima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property natsuki_kojima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("natsuki_kojima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rena_kato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rena_kato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property haruka_katayama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("haruka_katayama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yuki_kashiwagi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yuki_kashiwagi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shizuka_oya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shizuka_oya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mina_oba() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mina_oba"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ayaka_umeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ayaka_umeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property misaki_iwasa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("misaki_iwasa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miori_ichikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miori_ichikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property haruka_ishida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("haruka_ishida"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property anna_ishida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("anna_ishida"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tomu_mutou() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tomu_mutou"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miho_miyazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miho_miyazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property natsumi_matsubara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("natsumi_matsubara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jurina_matsui() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jurina_matsui"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yuka_masuda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yuka_masuda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ami_maeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ami_maeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nana_fujita() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nana_fujita"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mariya_nagao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mariya_nagao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sayaka_nakaya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sayaka_nakaya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chisato_nakata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("chisato_nakata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rina_chikano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rina_chikano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shihori_suzuki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shihori_suzuki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property haruka_shimada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("haruka_shimada"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property amina_sato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("amina_sato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miyuki_watanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miyuki_watanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property suzuran_yamauchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suzuran_yamauchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minami_minegishi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minami_minegishi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reina_fujie() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("reina_fujie"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property misato_nonaka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("misato_nonaka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wakana_natori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wakana_natori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mariko_nakamura() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("mariko_nakamura"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oshima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oshima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kashiwagi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kashiwagi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property izuta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("izuta"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iriyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iriyama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iwata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iwata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property osima_r() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("osima_r"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kawanisi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kawanisi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kawaei() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kawaei"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kikuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kikuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kotani() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kotani"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kobayashi_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kobayashi_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shinoda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shinoda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takahashi_j() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takahashi_j"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takahashi_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takahashi_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakatuka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakatuka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakamata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakamata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nito() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nito"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matui_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matui_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property morikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("morikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yokoyama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yokoyama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watanabe_m() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watanabe_m"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property akimoto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("akimoto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property abe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("abe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property itano() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("itano"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uchida() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("uchida"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oshima1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oshima1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kuramochi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kuramochi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kobayasi_k() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kobayasi_k"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sato_a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("sato_a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shimada() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shimada"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property suzuki_s() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("suzuki_s"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property konno() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("konno"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakata() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakata"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakaya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakaya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nagao() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nagao"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fujita_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fujita_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property maeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("maeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property masuda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("masuda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matui() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matui"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property matubara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("matubara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property miyazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("miyazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property muto() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("muto"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ishida_a() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ishida_a"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ishida_h() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ishida_h"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ichikawa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ichikawa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property iwasa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("iwasa"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property umeda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("umeda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oba() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oba"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oya() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("oya"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kashiwagi1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kashiwagi1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property katayama() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("katayama"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kato() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kato"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kojima_n() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kojima_n"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kojima() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kojima"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property komori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("komori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property simazaki() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("simazaki"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property takeuchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("takeuchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tanabe() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("tanabe"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nakamura() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nakamura"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property natori() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("natori"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nonaka() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("nonaka"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fujie() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("fujie"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minegishi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("minegishi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property yamauchi() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("yamauchi"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property watanabe1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("watanabe1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property kitahara() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("kitahara"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _02426000052() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("02426000052"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
