Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     DesignerCategoryAttribute("code"),  _
     DebuggerStepThrough(),  _
     XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.procergs.com/")>  _
    Partial Public Class credenciadoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One professional record as exchanged with the service through XmlSerializer. The
        ''' serializer needs a public parameterless constructor, which this class has only because
        ''' it declares none. Adding a constructor with parameters without also adding an empty one
        ''' stops it from serializing. Elements are written and expected in the sequence set by each
        ''' Order value, not in the order the members are declared here.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' and also while XmlSerializer fills the object during a read. The string must
                ' match the property name exactly, or bound controls will not refresh.
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with anoRegiao only by its name, the property name plus
        ''' "Specified", so renaming either one breaks the pairing. XmlIgnore keeps the flag itself
        ''' out of the XML. On write, anoRegiao is emitted only while this is True. On read, the
        ''' serializer sets it True when the element is present. Assigning anoRegiao never sets it,
        ''' so a value assigned without also setting this flag is silently left out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                ' False on a new object, so none of the value-type fields are sent until their
                ' flags are set. After a read, False means the element was absent, and the paired
                ' value is then 0, which a real 0 also gives. Check the flag before trusting the
                ' number.
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                ' Setting the flag to False does not reset anoRegiao. The old value stays in
                ' memory and is only omitted from the XML.
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The declaration position of the backing field has no effect on the XML. Only the Order
        ''' on the property counts.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' With XmlElement on an array and no XmlArray, each item becomes a sibling element named
        ''' cafPenalidades directly under this record, with no wrapping element. Because IsNullable
        ''' is True, a Nothing entry inside the array is written as an empty element marked xsi:nil
        ''' instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                Return Me.cafPenalidadesField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged. Changing an element
                ' inside the existing array notifies no one.
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Every element in this class carries an Order, and XmlSerializer refuses a type that
        ''' mixes ordered and unordered members. The numbers must follow the sequence the service's
        ''' schema expects. Inserting a member means renumbering the ones after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' A Nothing session object is simply left out of the XML. The child's own change
                ' events are not forwarded to listeners of this record.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        Private descRegionalField As String
        
        ''' <summary>
        ''' Reference-type members have no Specified flag. A Nothing value is omitted on write, and
        ''' an absent element leaves Nothing after a read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descRegional() As String
            Get
                Return Me.descRegionalField
            End Get
            Set
                Me.descRegionalField = value
                Me.RaisePropertyChanged("descRegional")
            End Set
        End Property
        
        Private individuoEDField As individuoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property individuoED() As individuoED
            Get
                Return Me.individuoEDField
            End Get
            Set
                ' No handler is attached to the child object here, so changes made inside
                ' individuoED are not reported through this record's PropertyChanged.
                Me.individuoEDField = value
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property
        
        Private k205Categ2rField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k205Categ2r() As String
            Get
                Return Me.k205Categ2rField
            End Get
            Set
                Me.k205Categ2rField = value
                Me.RaisePropertyChanged("k205Categ2r")
            End Set
        End Property
        
        Private k205Categ4rField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k205Categ4r() As String
            Get
                Return Me.k205Categ4rField
            End Get
            Set
                Me.k205Categ4rField = value
                Me.RaisePropertyChanged("k205Categ4r")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as an Integer, so leading zeros do not survive. For example, the text 01234567
        ''' reads back as 1234567 and is written out again as 1234567. Any fixed-width display has
        ''' to pad it again.
        ''' </summary>
        Private k205CepField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k205Cep() As Integer
            Get
                ' Only meaningful when k205CepSpecified is True.
                Return Me.k205CepField
            End Get
            Set
                Me.k205CepField = value
                Me.RaisePropertyChanged("k205Cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CepSpecified() As Boolean
            Get
                Return Me.k205CepFieldSpecified
            End Get
            Set
                Me.k205CepFieldSpecified = value
                Me.RaisePropertyChanged("k205CepSpecified")
            End Set
        End Property
        
        Private k205CepFieldSpecified As Boolean
        
        Private k205CodIndivField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k205CodIndiv() As Integer
            Get
                Return Me.k205CodIndivField
            End Get
            Set
                Me.k205CodIndivField = value
                Me.RaisePropertyChanged("k205CodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodIndivSpecified() As Boolean
            Get
                Return Me.k205CodIndivFieldSpecified
            End Get
            Set
                Me.k205CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k205CodIndivSpecified")
            End Set
        End Property
        
        Private k205CodIndivFieldSpecified As Boolean
        
        Private k205CodLogrField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k205CodLogr() As Integer
            Get
                Return Me.k205CodLogrField
            End Get
            Set
                Me.k205CodLogrField = value
                Me.RaisePropertyChanged("k205CodLogr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodLogrSpecified() As Boolean
            Get
                Return Me.k205CodLogrFieldSpecified
            End Get
            Set
                Me.k205CodLogrFieldSpecified = value
                Me.RaisePropertyChanged("k205CodLogrSpecified")
            End Set
        End Property
        
        Private k205CodLogrFieldSpecified As Boolean
        
        Private k205CodMunicField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k205CodMunic() As Integer
            Get
                Return Me.k205CodMunicField
            End Get
            Set
                Me.k205CodMunicField = value
                Me.RaisePropertyChanged("k205CodMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodMunicSpecified() As Boolean
            Get
                Return Me.k205CodMunicFieldSpecified
            End Get
            Set
                Me.k205CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k205CodMunicSpecified")
            End Set
        End Property
        
        Private k205CodMunicFieldSpecified As Boolean
        
        Private k205ComplField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k205Compl() As String
            Get
                Return Me.k205ComplField
            End Get
            Set
                Me.k205ComplField = value
                Me.RaisePropertyChanged("k205Compl")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String, unlike k205Cep, so leading zeros and any non-digit characters pass
        ''' through unchanged.
        ''' </summary>
        Private k205DddField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k205Ddd() As String
            Get
                Return Me.k205DddField
            End Get
            Set
                Me.k205DddField = value
                Me.RaisePropertyChanged("k205Ddd")
            End Set
        End Property
        
        Private k205DocIdentField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k205DocIdent() As String
            Get
                Return Me.k205DocIdentField
            End Get
            Set
                Me.k205DocIdentField = value
                Me.RaisePropertyChanged("k205DocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' The number is carried as the service sends it, and this class does no date conversion. A
        ''' value of 0 with k205DtValCnhSpecified False means the element was absent, not a real
        ''' value.
        ''' </summary>
        Private k205DtValCnhField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k205DtValCnh() As Integer
            Get
                Return Me.k205DtValCnhField
            End Get
            Set
                Me.k205DtValCnhField = value
                Me.RaisePropertyChanged("k205DtValCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205DtValCnhSpecified() As Boolean
            Get
                Return Me.k205DtValCnhFieldSpecified
            End Get
            Set
                Me.k205DtValCnhFieldSpecified = value
                Me.RaisePropertyChanged("k205DtValCnhSpecified")
            End Set
        End Property
        
        Private k205DtValCnhFieldSpecified As Boolean
        
        Private k205NomeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k205Nome() As String
            Get
                Return Me.k205NomeField
            End Get
            Set
                Me.k205NomeField = value
                Me.RaisePropertyChanged("k205Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so a value such as "S/N" or "012" round-trips exactly as given.
        ''' </summary>
        Private k205NroField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k205Nro() As String
            Get
                Return Me.k205NroField
            End Get
            Set
                Me.k205NroField = value
                Me.RaisePropertyChanged("k205Nro")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long because an 11-digit number exceeds Integer's maximum of 2,147,483,647. Leading
        ''' zeros are lost. For example, 01234567890 is held as 1234567890, with 10 digits, and is
        ''' sent that way unless the flag is False.
        ''' </summary>
        Private k205NroCpfField As Long
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k205NroCpf() As Long
            Get
                Return Me.k205NroCpfField
            End Get
            Set
                Me.k205NroCpfField = value
                Me.RaisePropertyChanged("k205NroCpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205NroCpfSpecified() As Boolean
            Get
                Return Me.k205NroCpfFieldSpecified
            End Get
            Set
                Me.k205NroCpfFieldSpecified = value
                Me.RaisePropertyChanged("k205NroCpfSpecified")
            End Set
        End Property
        
        Private k205NroCpfFieldSpecified As Boolean
        
        Private k205NroFoneField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k205NroFone() As String
            Get
                Return Me.k205NroFoneField
            End Get
            Set
                Me.k205NroFoneField = value
                Me.RaisePropertyChanged("k205NroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, range -32768 to 32767. XML text outside that range, such as 40000, makes the
        ''' whole deserialization fail instead of truncating the value.
        ''' </summary>
        Private k205RegionalField As Short
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k205Regional() As Short
            Get
                Return Me.k205RegionalField
            End Get
            Set
                Me.k205RegionalField = value
                Me.RaisePropertyChanged("k205Regional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegionalSpecified() As Boolean
            Get
                Return Me.k205RegionalFieldSpecified
            End Get
            Set
                Me.k205RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k205RegionalSpecified")
            End Set
        End Property
        
        Private k205RegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, range up to 9,223,372,036,854,775,807. Sent only while k205RegistroSpecified is
        ''' True.
        ''' </summary>
        Private k205RegistroField As Long
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k205Registro() As Long
            Get
                Return Me.k205RegistroField
            End Get
            Set
                Me.k205RegistroField = value
                Me.RaisePropertyChanged("k205Registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegistroSpecified() As Boolean
            Get
                Return Me.k205RegistroFieldSpecified
            End Get
            Set
                Me.k205RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k205RegistroSpecified")
            End Set
        End Property
        
        Private k205RegistroFieldSpecified As Boolean
        
        Private k205UfDocIdentField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k205UfDocIdent() As String
            Get
                Return Me.k205UfDocIdentField
            End Get
            Set
                Me.k205UfDocIdentField = value
                Me.RaisePropertyChanged("k205UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value is omitted on write. Its changes are not forwarded to this record's
        ''' listeners.
        ''' </summary>
        Private municipioEDField As municipioED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        Private nroIntRegiaoField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, range -128 to 127. XML text such as 200 fails deserialization of the whole
        ''' record. A negative value is written with its minus sign, for example -1.
        ''' </summary>
        Private statusField As SByte
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property status() As SByte
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("statusSpecified")
            End Set
        End Property
        
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing value is omitted from the XML. Changes inside it raise no event here.
        ''' </summary>
        Private tipoProfissionalEDField As tipoProfissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoProfissionalED() As tipoProfissionalED
            Get
                Return Me.tipoProfissionalEDField
            End Get
            Set
                Me.tipoProfissionalEDField = value
                Me.RaisePropertyChanged("tipoProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, range -32768 to 32767, and written only while tpCredenSpecified is True. An
        ''' out-of-range value in the response fails the whole read.
        ''' </summary>
        Private tpCredenField As Short
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpCreden() As Short
            Get
                Return Me.tpCredenField
            End Get
            Set
                Me.tpCredenField = value
                Me.RaisePropertyChanged("tpCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenSpecified() As Boolean
            Get
                Return Me.tpCredenFieldSpecified
            End Get
            Set
                Me.tpCredenFieldSpecified = value
                Me.RaisePropertyChanged("tpCredenSpecified")
            End Set
        End Property
        
        Private tpCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls the setter. A setter called off the
        ''' Windows Forms UI thread therefore runs bound-control updates on that thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived part can raise the event for its own members. No equality check
        ''' is made, so every call notifies every listener. RaiseEvent does nothing when no handler
        ''' is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <Serializable(),  _
     DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.procergs.com/"),  _
     DebuggerStepThrough()>  _
    Partial Public Class individuoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The person record nested inside credenciadoProfissionalED. It follows the same rules:
        ''' Order gives the element sequence, value-type members have a Specified flag, and every
        ''' setter raises PropertyChanged. Elements are numbered from 0 within this type,
        ''' independently of the outer record.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' A Nothing session is omitted on write. The object is shared by reference if the
                ' same instance is also assigned to the outer record's dadosSessao.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' A String with no Specified flag. Nothing is omitted on write, and an absent element
        ''' leaves Nothing.
        ''' </summary>
        Private k251CategAtualField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CategAtual() As String
            Get
                Return Me.k251CategAtualField
            End Get
            Set
                Me.k251CategAtualField = value
                Me.RaisePropertyChanged("k251CategAtual")
            End Set
        End Property
        
        Private k251CodIndivField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with k251CodIndiv by name. The value is emitted only while this is True, and a
        ''' read sets it True only when the element is present. Assigning k251CodIndiv alone leaves
        ''' it False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        Private k251RegistroField As Long
        
        ''' <summary>
        ''' Long, range up to 9,223,372,036,854,775,807. It is written only while
        ''' k251RegistroSpecified is True, even though the Specified explanation seen on the other
        ''' members is not repeated above this one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to False keeps k251Registro in memory but drops it from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        Private k251RegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Integer is kept as received, and its meaning is not interpreted here. Compare with 0
        ''' only after checking k251SamdValidSpecified, because an absent element also reads as 0.
        ''' </summary>
        Private k251SamdValidField As Integer
        
        'OBSERVAÇÃO: os padrões a seguir para SpecifiedPropertyAttribute, criados, prevê que qualquer um dos padrões expostos acima para qualquer elemento de dados que pode estar ausente na INSTÂNCIA XML que está sendo desserializada.Exemplo: Suponha que você tenha um teste de classe com as propriedades Zip, State, BirthDate e HasChildren. Suponha também que, todas as vezes na qual é serializada, você queira que a propriedade Zip seja serializada, mas, apenas as propriedades State e HasChildren devam ser serializadas se tiverem algum valor.Você deverá definir estas propriedades publicamenteusando Public Property propertyName As dataType e Public Property propertyNameSpecified As [System.Boolean]_Então somente as propriedades State, HasChildren e Zip serão retornadas na _IntelliSense e serializadas.
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        ''' <summary>
        ''' Must stay XmlIgnore. Without it the flag would be written as its own element and the
        ''' type's element sequence would change.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        Private k251SamdValidFieldSpecified As Boolean
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls a setter. No handler is attached by
        ''' this class itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No equality check is made, so repeated assignments of the same value each notify. The
        ''' name passed must match the property exactly for bindings to update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
