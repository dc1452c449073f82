' Declares five independent XML-serializable classes (TipoCarrinhoLoteca, TipoProssimoLoteca,
' TipoAtualLoteca, TipoProssimoLotogol and TipoJatualLotogol). Each class is a bag of private
' fields exposed through public read/write properties, and no accessor holds any logic. Every
' getter returns its field as stored and every setter overwrites it. Values enter either through
' property assignment or through XmlSerializer filling the properties while reading XML. Values
' leave through the getters or when the object is written back out. The classes share no base
' type, so members with the same name in different classes are unrelated as far as the compiler is
' concerned.
Option Strict On
Option Explicit On


Namespace com.telmetec.sorteios
    
    ''' <summary>
    ''' Serializable lets field-based formatters persist instances using the private field names,
    ''' and XmlType places the type in the XML namespace its argument gives for XmlSerializer.
    ''' DebuggerStepThrough makes the debugger step over every accessor instead of stopping inside
    ''' it. DesignerCategory keeps the class opening in the code editor. The same attribute set is
    ''' repeated on every class in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoCarrinhoLoteca
        
        ''' <summary>
        ''' Every member of TipoCarrinhoLoteca is a String, so values read from XML arrive as raw
        ''' text with no parsing or conversion. A member left as Nothing is omitted when
        ''' XmlSerializer writes the object, while an empty string still produces an empty element.
        ''' Reading that XML back keeps the two cases distinct.
        ''' </summary>
        Private nomeJogoField As String
        
        ''' <summary>
        ''' Renaming a private field changes the member name a field-based formatter records, and
        ''' renaming the public property changes the XML element name. Each change is independent of
        ''' the other, but either one stops data written under the old name from loading into that
        ''' member.
        ''' </summary>
        Private h1NomeJogoField As String
        
        Private dimScreenField As String
        
        Private classNameField As String
        
        ''' <summary>
        ''' Hidden is an ordinary String like its neighbours, not a Boolean, so any text is accepted
        ''' and no true/false conversion happens on read or write.
        ''' </summary>
        Private hiddenField As String
        
        Private alertField As String
        
        Private displayblockField As String
        
        Private fecharModalAlertaField As String
        
        ''' <summary>
        ''' None of these strings is checked against the others; two members may hold the same text
        ''' or both be Nothing without any error.
        ''' </summary>
        Private classDataSelecionarNumeroField As String
        
        Private colocarnocarrinhoField As String
        
        Private suacontaField As String
        
        Private navigateField As String
        
        Private linkAField As String
        
        ''' <summary>
        ''' Because every member of this class is a String, an XML document with unexpected text in
        ''' any element still deserializes without a format error.
        ''' </summary>
        Private classLotecaPalpiteField As String
        
        '''<remarks/>
        Public Property NomeJogo() As String
            Get
                ' Getters return the stored field unchanged and substitute no default, so reading
                ' a property that was never set yields Nothing and callers must guard before
                ' calling String methods on it.
                Return Me.nomeJogoField
            End Get
            Set
                ' Setters store the value exactly as given, with no trimming, length check or null
                ' check, and raise no change notification. Code holding an earlier read therefore
                ' does not see later updates.
                Me.nomeJogoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property H1NomeJogo() As String
            Get
                Return Me.h1NomeJogoField
            End Get
            Set
                Me.h1NomeJogoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DimScreen() As String
            Get
                Return Me.dimScreenField
            End Get
            Set
                Me.dimScreenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassName() As String
            Get
                Return Me.classNameField
            End Get
            Set
                Me.classNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Hidden() As String
            Get
                Return Me.hiddenField
            End Get
            Set
                Me.hiddenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Alert() As String
            Get
                ' The class keeps no lock, so threads that read and write the same instance at
                ' once need their own coordination.
                Return Me.alertField
            End Get
            Set
                Me.alertField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Displayblock() As String
            Get
                Return Me.displayblockField
            End Get
            Set
                Me.displayblockField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FecharModalAlerta() As String
            Get
                Return Me.fecharModalAlertaField
            End Get
            Set
                Me.fecharModalAlertaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassDataSelecionarNumero() As String
            Get
                Return Me.classDataSelecionarNumeroField
            End Get
            Set
                Me.classDataSelecionarNumeroField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Colocarnocarrinho() As String
            Get
                Return Me.colocarnocarrinhoField
            End Get
            Set
                Me.colocarnocarrinhoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Suaconta() As String
            Get
                Return Me.suacontaField
            End Get
            Set
                Me.suacontaField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Navigate() As String
            Get
                Return Me.navigateField
            End Get
            Set
                Me.navigateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LinkA() As String
            Get
                Return Me.linkAField
            End Get
            Set
                Me.linkAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClassLotecaPalpite() As String
            Get
                Return Me.classLotecaPalpiteField
            End Get
            Set
                ' The class does not override Equals, so two instances holding identical strings
                ' still compare unequal under reference equality.
                Me.classLotecaPalpiteField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoProssimoLoteca
        
        ''' <summary>
        ''' TipoProssimoLoteca mixes String members with Integer members and one String array. The
        ''' Integer members start at 0 and, being value types, are always written by XmlSerializer,
        ''' so a reader of the XML cannot tell an unset Integer from an explicit 0.
        ''' </summary>
        Private jatualLinkField As String
        
        Private tagNumeri1Field As String
        
        Private tagNumeri2Field As String
        
        Private tagNumeri3Field As String
        
        ''' <summary>
        ''' No property enforces a range on these Integer values; negative or very large numbers are
        ''' stored as given, so any consumer that depends on a range must check it itself.
        ''' </summary>
        Private numeroElNumeriField As Integer
        
        Private numeroEl1Field As Integer
        
        Private numeroEl2Field As Integer
        
        Private numeroEl3Field As Integer
        
        ''' <summary>
        ''' TagConcorsoData and ParolaConcorsoData are separate String members. Setting one never
        ''' touches the other, and either can be Nothing while the other holds text.
        ''' </summary>
        Private tagConcorsoDataField As String
        
        Private parolaConcorsoDataField As String
        
        ''' <summary>
        ''' XmlSerializer writes this array as a wrapper element named after the property, with one
        ''' child element per string. It omits the element when the array is Nothing and writes an
        ''' empty wrapper for a zero-length array.
        ''' </summary>
        Private separatoriConcorsoDataField() As String
        
        Private numeroElConcursoField As Integer
        
        Private numeroElDataField As Integer
        
        Private numeroElSmallField As Integer
        
        Private numeroElArField As Integer
        
        Private tagEstraiNumeriField As String
        
        '''<remarks/>
        Public Property JatualLink() As String
            Get
                Return Me.jatualLinkField
            End Get
            Set
                Me.jatualLinkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri1() As String
            Get
                Return Me.tagNumeri1Field
            End Get
            Set
                Me.tagNumeri1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri2() As String
            Get
                Return Me.tagNumeri2Field
            End Get
            Set
                Me.tagNumeri2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri3() As String
            Get
                Return Me.tagNumeri3Field
            End Get
            Set
                Me.tagNumeri3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElNumeri() As Integer
            Get
                Return Me.numeroElNumeriField
            End Get
            Set
                ' When XmlSerializer reads an Integer element whose text is not a valid whole
                ' number, Deserialize throws instead of leaving the property at 0.
                Me.numeroElNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl1() As Integer
            Get
                Return Me.numeroEl1Field
            End Get
            Set
                Me.numeroEl1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl2() As Integer
            Get
                Return Me.numeroEl2Field
            End Get
            Set
                Me.numeroEl2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl3() As Integer
            Get
                Return Me.numeroEl3Field
            End Get
            Set
                Me.numeroEl3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagConcorsoData() As String
            Get
                Return Me.tagConcorsoDataField
            End Get
            Set
                Me.tagConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParolaConcorsoData() As String
            Get
                Return Me.parolaConcorsoDataField
            End Get
            Set
                Me.parolaConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeparatoriConcorsoData() As String()
            Get
                ' The getter returns the stored array instance itself, not a copy, so changing an
                ' element through the returned reference changes this object's state too.
                Return Me.separatoriConcorsoDataField
            End Get
            Set
                ' The setter keeps the caller's array reference, so edits the caller later makes
                ' to that array show up here. Assign a fresh array when independent state is
                ' needed.
                Me.separatoriConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElConcurso() As Integer
            Get
                Return Me.numeroElConcursoField
            End Get
            Set
                Me.numeroElConcursoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElData() As Integer
            Get
                Return Me.numeroElDataField
            End Get
            Set
                Me.numeroElDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElSmall() As Integer
            Get
                Return Me.numeroElSmallField
            End Get
            Set
                Me.numeroElSmallField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElAr() As Integer
            Get
                Return Me.numeroElArField
            End Get
            Set
                Me.numeroElArField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagEstraiNumeri() As String
            Get
                Return Me.tagEstraiNumeriField
            End Get
            Set
                Me.tagEstraiNumeriField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoAtualLoteca
        
        ''' <summary>
        ''' TipoAtualLoteca repeats several member names of TipoProssimoLoteca, such as JatualLink,
        ''' the TagNumeri members and NumeroEl1 to NumeroEl3. The two classes share no base type or
        ''' interface, so values must be copied member by member between them, and each class is
        ''' serialized under its own type name.
        ''' </summary>
        Private jatualLinkField As String
        
        Private tagNumeri1Field As String
        
        Private tagNumeri2Field As String
        
        Private tagNumeri3Field As String
        
        Private numeroElNumeriField As Integer
        
        Private tagConcorsoDataField As String
        
        Private parolaConcorsoDataField As String
        
        ''' <summary>
        ''' SplitEstraiGiorno is a single String, whereas Setaratori_Data_Concurso and the
        ''' Separatori members in this namespace are String arrays. A value cannot be assigned
        ''' between these two kinds of member without conversion.
        ''' </summary>
        Private splitEstraiGiornoField As String
        
        ''' <summary>
        ''' NumeroElGiorno appears only in this class; the other classes have no member with this
        ''' name to copy it to or from.
        ''' </summary>
        Private numeroElGiornoField As Integer
        
        Private numeroEl1Field As Integer
        
        Private numeroEl2Field As Integer
        
        Private numeroEl3Field As Integer
        
        ''' <summary>
        ''' The underscored name Setaratori_Data_Concurso is used verbatim as the XML element name.
        ''' The spelling, letter case and underscores must match exactly in any XML this type reads,
        ''' because element matching is case-sensitive.
        ''' </summary>
        Private setaratori_Data_ConcursoField() As String
        
        '''<remarks/>
        Public Property JatualLink() As String
            Get
                Return Me.jatualLinkField
            End Get
            Set
                Me.jatualLinkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri1() As String
            Get
                Return Me.tagNumeri1Field
            End Get
            Set
                Me.tagNumeri1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri2() As String
            Get
                Return Me.tagNumeri2Field
            End Get
            Set
                Me.tagNumeri2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri3() As String
            Get
                Return Me.tagNumeri3Field
            End Get
            Set
                Me.tagNumeri3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElNumeri() As Integer
            Get
                Return Me.numeroElNumeriField
            End Get
            Set
                Me.numeroElNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagConcorsoData() As String
            Get
                Return Me.tagConcorsoDataField
            End Get
            Set
                Me.tagConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParolaConcorsoData() As String
            Get
                Return Me.parolaConcorsoDataField
            End Get
            Set
                Me.parolaConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SplitEstraiGiorno() As String
            Get
                Return Me.splitEstraiGiornoField
            End Get
            Set
                Me.splitEstraiGiornoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElGiorno() As Integer
            Get
                Return Me.numeroElGiornoField
            End Get
            Set
                Me.numeroElGiornoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl1() As Integer
            Get
                Return Me.numeroEl1Field
            End Get
            Set
                Me.numeroEl1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl2() As Integer
            Get
                Return Me.numeroEl2Field
            End Get
            Set
                Me.numeroEl2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl3() As Integer
            Get
                Return Me.numeroEl3Field
            End Get
            Set
                Me.numeroEl3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Setaratori_Data_Concurso() As String()
            Get
                Return Me.setaratori_Data_ConcursoField
            End Get
            Set
                ' Assigning Nothing here is allowed; XmlSerializer then omits the element, and
                ' reading that XML back leaves the property Nothing rather than an empty array.
                Me.setaratori_Data_ConcursoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoProssimoLotogol
        
        ''' <summary>
        ''' TipoProssimoLotogol carries three String arrays, including both SeparatoriConcursoData
        ''' and SeparatoriConcorsoData, whose names differ by one letter. They are separate fields
        ''' and separate XML elements, so writing to one leaves the other unchanged.
        ''' </summary>
        Private jatualLinkField As String
        
        Private tagNumeri1Field As String
        
        Private tagNumeri2Field As String
        
        Private tagNumeri3Field As String
        
        Private numeroEl1Field As Integer
        
        Private numeroEl2Field As Integer
        
        Private numeroEl3Field As Integer
        
        ''' <summary>
        ''' NumeroElNumeri is declared after NumeroEl1 to NumeroEl3 here but before them in
        ''' TipoProssimoLoteca. Code that copies these members should go by name, not by position.
        ''' </summary>
        Private numeroElNumeriField As Integer
        
        Private tagEstraiNumeriField As String
        
        Private tagConcorsoDataField As String
        
        Private separatoriConcursoDataField() As String
        
        Private separatoriNumeriField() As String
        
        Private separatoriConcorsoDataField() As String
        
        Private numeroElConcursoField As Integer
        
        Private numeroElDataField As Integer
        
        Private numeroElSmallField As Integer
        
        '''<remarks/>
        Public Property JatualLink() As String
            Get
                Return Me.jatualLinkField
            End Get
            Set
                Me.jatualLinkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri1() As String
            Get
                Return Me.tagNumeri1Field
            End Get
            Set
                Me.tagNumeri1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri2() As String
            Get
                Return Me.tagNumeri2Field
            End Get
            Set
                Me.tagNumeri2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri3() As String
            Get
                Return Me.tagNumeri3Field
            End Get
            Set
                Me.tagNumeri3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl1() As Integer
            Get
                Return Me.numeroEl1Field
            End Get
            Set
                Me.numeroEl1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property numeroEl2() As Integer
            Get
                ' This property is spelled numeroEl2 with a lowercase first letter, unlike the
                ' other members, and XmlSerializer uses that exact spelling as the element name.
                ' An element written as NumeroEl2 would therefore not fill it.
                Return Me.numeroEl2Field
            End Get
            Set
                ' Renaming this property to match its neighbours would change the element name, so
                ' XML already written with the lowercase name would no longer load into it.
                Me.numeroEl2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroEl3() As Integer
            Get
                Return Me.numeroEl3Field
            End Get
            Set
                Me.numeroEl3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElNumeri() As Integer
            Get
                Return Me.numeroElNumeriField
            End Get
            Set
                Me.numeroElNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagEstraiNumeri() As String
            Get
                Return Me.tagEstraiNumeriField
            End Get
            Set
                Me.tagEstraiNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagConcorsoData() As String
            Get
                Return Me.tagConcorsoDataField
            End Get
            Set
                Me.tagConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeparatoriConcursoData() As String()
            Get
                Return Me.separatoriConcursoDataField
            End Get
            Set
                Me.separatoriConcursoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeparatoriNumeri() As String()
            Get
                ' SeparatoriNumeri is a String array in both this class and TipoJatualLotogol.
                ' Because the classes are unrelated, the same name in each is a distinct member.
                Return Me.separatoriNumeriField
            End Get
            Set
                Me.separatoriNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeparatoriConcorsoData() As String()
            Get
                Return Me.separatoriConcorsoDataField
            End Get
            Set
                ' Only properties with both a getter and a setter are written by XmlSerializer as
                ' ordinary values. Removing a setter from a String or Integer property here would
                ' drop that member from the XML output.
                Me.separatoriConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElConcurso() As Integer
            Get
                Return Me.numeroElConcursoField
            End Get
            Set
                Me.numeroElConcursoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElData() As Integer
            Get
                Return Me.numeroElDataField
            End Get
            Set
                Me.numeroElDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElSmall() As Integer
            Get
                Return Me.numeroElSmallField
            End Get
            Set
                Me.numeroElSmallField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoJatualLotogol
        
        ''' <summary>
        ''' TipoJatualLotogol uses ElNumeri1 to ElNumeri3 where the other classes use NumeroEl1 to
        ''' NumeroEl3. Code or XML that relies on those names for the other types does not carry
        ''' over to this one without renaming.
        ''' </summary>
        Private jatualLinkField As String
        
        Private tagNumeri1Field As String
        
        Private tagNumeri2Field As String
        
        Private tagNumeri3Field As String
        
        ''' <summary>
        ''' NumeroElNumeri keeps the same name and Integer type as in the other classes, so it is
        ''' the one counter-like member here that can be copied across types by matching names.
        ''' </summary>
        Private numeroElNumeriField As Integer
        
        Private tagConcorsoDataField As String
        
        Private parolaConcorsoDataField As String
        
        Private separatoriNumeriField() As String
        
        Private elNumeri1Field As Integer
        
        Private elNumeri2Field As Integer
        
        Private elNumeri3Field As Integer
        
        ''' <summary>
        ''' Setaratori_Data_Concurso has the same name and array type as in TipoAtualLoteca, but it
        ''' is a separate declaration, so a change to one class's member does not reach the other.
        ''' </summary>
        Private setaratori_Data_ConcursoField() As String
        
        '''<remarks/>
        Public Property JatualLink() As String
            Get
                Return Me.jatualLinkField
            End Get
            Set
                Me.jatualLinkField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri1() As String
            Get
                Return Me.tagNumeri1Field
            End Get
            Set
                Me.tagNumeri1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri2() As String
            Get
                Return Me.tagNumeri2Field
            End Get
            Set
                Me.tagNumeri2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagNumeri3() As String
            Get
                Return Me.tagNumeri3Field
            End Get
            Set
                Me.tagNumeri3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumeroElNumeri() As Integer
            Get
                Return Me.numeroElNumeriField
            End Get
            Set
                Me.numeroElNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TagConcorsoData() As String
            Get
                Return Me.tagConcorsoDataField
            End Get
            Set
                Me.tagConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ParolaConcorsoData() As String
            Get
                Return Me.parolaConcorsoDataField
            End Get
            Set
                Me.parolaConcorsoDataField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeparatoriNumeri() As String()
            Get
                Return Me.separatoriNumeriField
            End Get
            Set
                Me.separatoriNumeriField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ElNumeri1() As Integer
            Get
                ' ElNumeri1 to ElNumeri3 return plain Integers with no link to SeparatoriNumeri;
                ' nothing here keeps their values consistent with that array's length.
                Return Me.elNumeri1Field
            End Get
            Set
                Me.elNumeri1Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ElNumeri2() As Integer
            Get
                Return Me.elNumeri2Field
            End Get
            Set
                Me.elNumeri2Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ElNumeri3() As Integer
            Get
                Return Me.elNumeri3Field
            End Get
            Set
                Me.elNumeri3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Setaratori_Data_Concurso() As String()
            Get
                Return Me.setaratori_Data_ConcursoField
            End Get
            Set
                ' No constructor is declared, so Visual Basic supplies the parameterless one that
                ' XmlSerializer needs to create instances. Adding a constructor with parameters
                ' would also require declaring a parameterless one for deserialization to keep
                ' working.
                Me.setaratori_Data_ConcursoField = value
            End Set
        End Property
    End Class
    
End Namespace
