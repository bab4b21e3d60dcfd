Partial Public Class bazaDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class oferty_spisRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetporabacieNull()
            Me(Me.tableoferty_spis.porabacieColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IszakupNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.zakupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetzakupNull()
            Me(Me.tableoferty_spis.zakupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsjakirabatNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.jakirabatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetjakirabatNull()
            Me(Me.tableoferty_spis.jakirabatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iswyslanych_mailiNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.wyslanych_mailiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setwyslanych_mailiNull()
            Me(Me.tableoferty_spis.wyslanych_mailiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iswyslanych_smsNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.wyslanych_smsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setwyslanych_smsNull()
            Me(Me.tableoferty_spis.wyslanych_smsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_mailaNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.data_mailaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_mailaNull()
            Me(Me.tableoferty_spis.data_mailaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isdata_smsNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.data_smsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setdata_smsNull()
            Me(Me.tableoferty_spis.data_smsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsprawdopodobienstwoNull() As Boolean
            Return Me.IsNull(Me.tableoferty_spis.prawdopodobienstwoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetprawdopodobienstwoNull()
            Me(Me.tableoferty_spis.prawdopodobienstwoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class setupRow
        Inherits Global.System.Data.DataRow
        
        Private tablesetup As setupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesetup = CType(Me.Table,setupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wersja_towary() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetup.wersja_towaryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wersja_towary' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.wersja_towaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property wersja_kategorie() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetup.wersja_kategorieColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'wersja_kategorie' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.wersja_kategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mail_user() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.mail_userColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail_user' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.mail_userColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mail_password() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.mail_passwordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mail_password' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.mail_passwordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ostatnia_oferta() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetup.ostatnia_ofertaColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ostatnia_oferta' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.ostatnia_ofertaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aktualizacja_towary() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetup.aktualizacja_towaryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktualizacja_towary' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.aktualizacja_towaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aktualizacja_kategorie() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetup.aktualizacja_kategorieColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktualizacja_kategorie' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.aktualizacja_kategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property aktualizacja_zdjecia() As Date
            Get
                Try 
                    Return CType(Me(Me.tablesetup.aktualizacja_zdjeciaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aktualizacja_zdjecia' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.aktualizacja_zdjeciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numerXR() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetup.numerXRColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'numerXR' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.numerXRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property haslo() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.hasloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'haslo' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.hasloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property hasloXRplusPL() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.hasloXRplusPLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hasloXRplusPL' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.hasloXRplusPLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property liczycodnetto() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesetup.liczycodnettoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liczycodnetto' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.liczycodnettoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nip() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.nipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nip' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.nipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nip_krotki() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.nip_krotkiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nip_krotki' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.nip_krotkiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property firma() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.firmaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firma' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.firmaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ulica() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.ulicaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ulica' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.ulicaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kod() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.kodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kod' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.kodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property miasto() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.miastoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'miasto' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.miastoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property imie() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.imieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'imie' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.imieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nazwisko() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.nazwiskoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nazwisko' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.nazwiskoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefon() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.telefonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telefon' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.telefonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nadawcamaila() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.nadawcamailaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nadawcamaila' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.nadawcamailaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property www() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.wwwColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'www' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.wwwColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property serwerSMTP() As String
            Get
                Try 
                    Return CType(Me(Me.tablesetup.serwerSMTPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'serwerSMTP' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.serwerSMTPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property port() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetup.portColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'port' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.portColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kolorlisty1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetup.kolorlisty1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolorlisty1' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.kolorlisty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kolorlisty2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablesetup.kolorlisty2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kolorlisty2' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.kolorlisty2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sortowanie_ofert() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablesetup.sortowanie_ofertColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sortowanie_ofert' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.sortowanie_ofertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property liczba_uaktualnien_towary() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesetup.liczba_uaktualnien_towaryColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liczba_uaktualnien_towary' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.liczba_uaktualnien_towaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property liczba_uaktualnien_kategorie() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesetup.liczba_uaktualnien_kategorieColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liczba_uaktualnien_kategorie' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.liczba_uaktualnien_kategorieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property liczba_uaktualnien_zdjecia() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesetup.liczba_uaktualnien_zdjeciaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'liczba_uaktualnien_zdjecia' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.liczba_uaktualnien_zdjeciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sprawdzone_parametry_maila() As Byte
            Get
                Try 
                    Return CType(Me(Me.tablesetup.sprawdzone_parametry_mailaColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sprawdzone_parametry_maila' in table 'setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesetup.sprawdzone_parametry_mailaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
