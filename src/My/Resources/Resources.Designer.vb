Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "16.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("EasyZ109.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z firmware update.
        '''</summary>
        Friend ReadOnly Property Aggiornamento() As String
            Get
                Return ResourceManager.GetString("Aggiornamento", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property annulla_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("annulla_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_conf_trasp_z() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_conf_trasp_z", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_da_file_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_da_file_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property apri_da_z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("apri_da_z_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Attenzione.
        '''</summary>
        Friend ReadOnly Property Attenzione() As String
            Get
                Return ResourceManager.GetString("Attenzione", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property avanti3_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("avanti3_trasp_ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Attenzione! Riavviare l&apos;applicazione per
        '''rendere effettivo il cambiamento.
        '''</summary>
        Friend ReadOnly Property avvertimentoRestart() As String
            Get
                Return ResourceManager.GetString("avvertimentoRestart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Attenzione! Il cambio del parametro verrà
        '''applicato ai parametri &quot;Modbus Address LSB&quot; e &quot;Modbus Address MSB&quot;..
        '''</summary>
        Friend ReadOnly Property CambioParModbus() As String
            Get
                Return ResourceManager.GetString("CambioParModbus", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Cell_Calibration() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Cell_Calibration", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z_SG_new_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z_SG_new_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z109_univ() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z109_univ", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property collegamento_Z109_univ1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("collegamento_Z109_univ1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Impossibile disconnettersi da Z.
        '''</summary>
        Friend ReadOnly Property ConnessoaZ() As String
            Get
                Return ResourceManager.GetString("ConnessoaZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input_Corrente.
        '''</summary>
        Friend ReadOnly Property Corrente() As String
            Get
                Return ResourceManager.GetString("Corrente", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_generic_off() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_generic_off", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_generic_on() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_generic_on", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dip_switch_10_0000000000_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dip_switch_10_0000000000_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nel caricamento del file di set up: {0} {1}.
        '''</summary>
        Friend ReadOnly Property ErrLoadFile() As String
            Get
                Return ResourceManager.GetString("ErrLoadFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Operazione annullata: file di default non trovato.
        '''</summary>
        Friend ReadOnly Property ErrLoadFileDef() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileDef", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nel caricamento del file di set up: il file {0} non è valido..
        '''</summary>
        Friend ReadOnly Property ErrLoadFileNotValid() As String
            Get
                Return ResourceManager.GetString("ErrLoadFileNotValid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore.
        '''</summary>
        Friend ReadOnly Property Errore() As String
            Get
                Return ResourceManager.GetString("Errore", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nel salvataggio del file di configurazione: {0} {1}.
        '''</summary>
        Friend ReadOnly Property ErrSaveFile() As String
            Get
                Return ResourceManager.GetString("ErrSaveFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Programmazione effettuata con successo!.
        '''</summary>
        Friend ReadOnly Property FinePrg() As String
            Get
                Return ResourceManager.GetString("FinePrg", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property full_scale() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("full_scale", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Operazione non riuscita. Riprovare..
        '''</summary>
        Friend ReadOnly Property FwError() As String
            Get
                Return ResourceManager.GetString("FwError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property help_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("help_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a help.pdf.
        '''</summary>
        Friend ReadOnly Property HelpFile() As String
            Get
                Return ResourceManager.GetString("HelpFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property home() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("home", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icona_big_easyz3ao() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icona_big_easyz3ao", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icona_big_easyz4ai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icona_big_easyz4ai", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icona_big_easyzsg() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icona_big_easyzsg", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icona_big_z8ai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icona_big_z8ai", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Impostazione dell&apos;indirizzo  modbus a {0}.
        '''</summary>
        Friend ReadOnly Property impostaAddrModbus() As String
            Get
                Return ResourceManager.GetString("impostaAddrModbus", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Il valore [[par1]] è impostato a [[val1]].
        '''Il valore [[par2]] è impostato a [[val2]]. Confermare l&apos;impostazione (consigliato)?.
        '''</summary>
        Friend ReadOnly Property impostaAddrModbus1() As String
            Get
                Return ResourceManager.GetString("impostaAddrModbus1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property indietro3_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("indietro3_trasp_ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input_Corrente.
        '''</summary>
        Friend ReadOnly Property Input_Corrente() As String
            Get
                Return ResourceManager.GetString("Input_Corrente", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input.
        '''</summary>
        Friend ReadOnly Property Input_Potenziometro() As String
            Get
                Return ResourceManager.GetString("Input_Potenziometro", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input_Resistenza.
        '''</summary>
        Friend ReadOnly Property Input_Resistenza() As String
            Get
                Return ResourceManager.GetString("Input_Resistenza", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input_Tensione.
        '''</summary>
        Friend ReadOnly Property Input_Tensione() As String
            Get
                Return ResourceManager.GetString("Input_Tensione", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property invia_a_z_multipli_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invia_a_z_multipli_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property invia_a_Z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("invia_a_Z_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property led_acceso() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("led_acceso", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property led_spento() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("led_spento", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Messaggio.
        '''</summary>
        Friend ReadOnly Property Messaggio() As String
            Get
                Return ResourceManager.GetString("Messaggio", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a MODE+PW1=kg.
        '''</summary>
        Friend ReadOnly Property ModePesonoto() As String
            Get
                Return ResourceManager.GetString("ModePesonoto", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a MODE+PW1=V.
        '''</summary>
        Friend ReadOnly Property ModeSenzaPesonoto() As String
            Get
                Return ResourceManager.GetString("ModeSenzaPesonoto", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modifica() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modifica", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modifica_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modifica_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property modulo_z_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("modulo_z_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property new_conf_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("new_conf_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z non connesso.
        '''</summary>
        Friend ReadOnly Property NonConnessoaZ() As String
            Get
                Return ResourceManager.GetString("NonConnessoaZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z non trovato.
        '''</summary>
        Friend ReadOnly Property NonTrovatoZ() As String
            Get
                Return ResourceManager.GetString("NonTrovatoZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Nuovo aggiornamento disponibile. Vuoi scaricarlo?.
        '''</summary>
        Friend ReadOnly Property nuovaVersione() As String
            Get
                Return ResourceManager.GetString("nuovaVersione", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property offline_trasp_Z() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("offline_trasp_Z", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ok_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ok_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property poids_med1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("poids_med1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property print() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("print", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property prova_conf_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("prova_conf_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nella richiesta dei parametri.
        '''</summary>
        Friend ReadOnly Property ReadErr() As String
            Get
                Return ResourceManager.GetString("ReadErr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Parametri letti con successo!.
        '''</summary>
        Friend ReadOnly Property ReadOk() As String
            Get
                Return ResourceManager.GetString("ReadOk", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report_pdf_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report_pdf_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property report_trasp1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("report_trasp1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property reset() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reset", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nel reset della variabile.
        '''</summary>
        Friend ReadOnly Property ResetCountErr() As String
            Get
                Return ResourceManager.GetString("ResetCountErr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Variabile azzerata correttamente!.
        '''</summary>
        Friend ReadOnly Property ResetCountOk() As String
            Get
                Return ResourceManager.GetString("ResetCountOk", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca_auto_trasp_ok() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca_auto_trasp_ok", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ricerca_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ricerca_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property salva_su_file_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("salva_su_file_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Selezionare il file da caricare.
        '''</summary>
        Friend ReadOnly Property SelLoadFile() As String
            Get
                Return ResourceManager.GetString("SelLoadFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Selezionare il file su cui salvare il report.
        '''</summary>
        Friend ReadOnly Property SelPDFSaveFile() As String
            Get
                Return ResourceManager.GetString("SelPDFSaveFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Selezionare il file di configurazione da salvare.
        '''</summary>
        Friend ReadOnly Property SelSaveFile() As String
            Get
                Return ResourceManager.GetString("SelSaveFile", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nell&apos;invio dei parametri.
        '''</summary>
        Friend ReadOnly Property SendErr() As String
            Get
                Return ResourceManager.GetString("SendErr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Parametri inviati con successo!.
        '''</summary>
        Friend ReadOnly Property SendOk() As String
            Get
                Return ResourceManager.GetString("SendOk", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Errore nell&apos;impostazione della variabile.
        '''</summary>
        Friend ReadOnly Property SetCountErr() As String
            Get
                Return ResourceManager.GetString("SetCountErr", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Variabile impostata correttamente!.
        '''</summary>
        Friend ReadOnly Property SetCountOk() As String
            Get
                Return ResourceManager.GetString("SetCountOk", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Sfondo_Easy_New2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Sfondo_Easy_New2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_new_dratefen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_new_dratefen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_pulsanti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_pulsanti", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property sfondo_dratefen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sfondo_dratefen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z connesso.
        '''</summary>
        Friend ReadOnly Property StConnesso() As String
            Get
                Return ResourceManager.GetString("StConnesso", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z PT2 connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoPT2() As String
            Get
                Return ResourceManager.GetString("StConnessoPT2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG1 connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoREG1() As String
            Get
                Return ResourceManager.GetString("StConnessoREG1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG2 connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoREG2() As String
            Get
                Return ResourceManager.GetString("StConnessoREG2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REGBP connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoREGBP() As String
            Get
                Return ResourceManager.GetString("StConnessoREGBP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z TC2 connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoTC2() As String
            Get
                Return ResourceManager.GetString("StConnessoTC2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z UI2 connesso.
        '''</summary>
        Friend ReadOnly Property StConnessoUI2() As String
            Get
                Return ResourceManager.GetString("StConnessoUI2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Nessun Easy Z connesso.
        '''</summary>
        Friend ReadOnly Property StNonConnesso() As String
            Get
                Return ResourceManager.GetString("StNonConnesso", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z PT2 non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflinePT2() As String
            Get
                Return ResourceManager.GetString("StOfflinePT2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG1 non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflineREG1() As String
            Get
                Return ResourceManager.GetString("StOfflineREG1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG2 non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflineREG2() As String
            Get
                Return ResourceManager.GetString("StOfflineREG2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REGBP non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflineREGBP() As String
            Get
                Return ResourceManager.GetString("StOfflineREGBP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z TC2 non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflineTC2() As String
            Get
                Return ResourceManager.GetString("StOfflineTC2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z UI2 non connesso.
        '''</summary>
        Friend ReadOnly Property StOfflineUI2() As String
            Get
                Return ResourceManager.GetString("StOfflineUI2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property stop_trasp() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stop_trasp", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property tare() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tare", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Input_Tensione.
        '''</summary>
        Friend ReadOnly Property Tensione() As String
            Get
                Return ResourceManager.GetString("Tensione", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una risorsa localizzata di tipo System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property torna_menu() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("torna_menu", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z PT2 disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoPT2() As String
            Get
                Return ResourceManager.GetString("TrovatoPT2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG1 disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoREG1() As String
            Get
                Return ResourceManager.GetString("TrovatoREG1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REG2 disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoREG2() As String
            Get
                Return ResourceManager.GetString("TrovatoREG2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z REGBP disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoREGBP() As String
            Get
                Return ResourceManager.GetString("TrovatoREGBP", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z TC2 disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoTC2() As String
            Get
                Return ResourceManager.GetString("TrovatoTC2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z UI2 disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoUI2() As String
            Get
                Return ResourceManager.GetString("TrovatoUI2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Easy Z disponibile con la stessa configurazione: connessione effettuata!.
        '''</summary>
        Friend ReadOnly Property TrovatoZ() As String
            Get
                Return ResourceManager.GetString("TrovatoZ", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Versione firmware aggiornata..
        '''</summary>
        Friend ReadOnly Property versioneAggiornata() As String
            Get
                Return ResourceManager.GetString("versioneAggiornata", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Cerca una stringa localizzata simile a Z.
        '''</summary>
        Friend ReadOnly Property WorkDir() As String
            Get
                Return ResourceManager.GetString("WorkDir", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
