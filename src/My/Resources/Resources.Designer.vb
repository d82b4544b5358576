Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Una classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        '''<summary>
        '''  Restituisce l'istanza ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EasyZ4AI.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  le ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Aggiornamento() As String
            Get
                Return ResourceManager.GetString("Aggiornamento", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property annulla_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("annulla_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_conf_trasp_z() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_conf_trasp_z", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_da_file_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_da_file_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_da_z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_da_z_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Attenzione() As String
            Get
                Return ResourceManager.GetString("Attenzione", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property avanti3_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("avanti3_trasp_ok", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property avvertimentoRestart() As String
            Get
                Return ResourceManager.GetString("avvertimentoRestart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property CambioParModbus() As String
            Get
                Return ResourceManager.GetString("CambioParModbus", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z_new", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ConnessoaZ() As String
            Get
                Return ResourceManager.GetString("ConnessoaZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Corrente() As String
            Get
                Return ResourceManager.GetString("Corrente", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_generic_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_generic_off", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_generic_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_generic_on", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_switch_10_0000000000_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_switch_10_0000000000_new", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFile() As String
            Get
                Return ResourceManager.GetString("ErrLoadFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFileDef() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileDef", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrLoadFileNotValid() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileNotValid", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Errore() As String
            Get
                Return ResourceManager.GetString("Errore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ErrSaveFile() As String
            Get
                Return ResourceManager.GetString("ErrSaveFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FinePrg() As String
            Get
                Return ResourceManager.GetString("FinePrg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property FwError() As String
            Get
                Return ResourceManager.GetString("FwError", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property help_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property HelpFile() As String
            Get
                Return ResourceManager.GetString("HelpFile", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property impostaAddrModbus1() As String
            Get
                Return ResourceManager.GetString("impostaAddrModbus1", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property indietro3_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("indietro3_trasp_ok", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property invia_a_z_multipli_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invia_a_z_multipli_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property invia_a_Z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invia_a_Z_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property led_acceso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("led_acceso", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property led_spento() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("led_spento", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Messaggio() As String
            Get
                Return ResourceManager.GetString("Messaggio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModePesonoto() As String
            Get
                Return ResourceManager.GetString("ModePesonoto", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ModeSenzaPesonoto() As String
            Get
                Return ResourceManager.GetString("ModeSenzaPesonoto", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modifica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modifica", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modifica_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modifica_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modulo_z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modulo_z_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property new_conf_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new_conf_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NonConnessoaZ() As String
            Get
                Return ResourceManager.GetString("NonConnessoaZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property NonTrovatoZ() As String
            Get
                Return ResourceManager.GetString("NonTrovatoZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property nuovaVersione() As String
            Get
                Return ResourceManager.GetString("nuovaVersione", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property offline_trasp_Z() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("offline_trasp_Z", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ok_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prova_conf_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prova_conf_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ReadErr() As String
            Get
                Return ResourceManager.GetString("ReadErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ReadOk() As String
            Get
                Return ResourceManager.GetString("ReadOk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reset", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ResetCountErr() As String
            Get
                Return ResourceManager.GetString("ResetCountErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ResetCountOk() As String
            Get
                Return ResourceManager.GetString("ResetCountOk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca_auto_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca_auto_trasp_ok", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property salva_su_file_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salva_su_file_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SelLoadFile() As String
            Get
                Return ResourceManager.GetString("SelLoadFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SelSaveFile() As String
            Get
                Return ResourceManager.GetString("SelSaveFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SendErr() As String
            Get
                Return ResourceManager.GetString("SendErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SendOk() As String
            Get
                Return ResourceManager.GetString("SendOk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetCountErr() As String
            Get
                Return ResourceManager.GetString("SetCountErr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property SetCountOk() As String
            Get
                Return ResourceManager.GetString("SetCountOk", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sfondo_Easy_New2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo_Easy_New2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_pulsanti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_pulsanti", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property StConnesso() As String
            Get
                Return ResourceManager.GetString("StConnesso", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property StNonConnesso() As String
            Get
                Return ResourceManager.GetString("StNonConnesso", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stop_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stop_trasp", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Tensione() As String
            Get
                Return ResourceManager.GetString("Tensione", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''   Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property torna_menu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("torna_menu", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TrovatoZ() As String
            Get
                Return ResourceManager.GetString("TrovatoZ", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property versioneAggiornata() As String
            Get
                Return ResourceManager.GetString("versioneAggiornata", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property WorkDir() As String
            Get
                Return ResourceManager.GetString("WorkDir", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
