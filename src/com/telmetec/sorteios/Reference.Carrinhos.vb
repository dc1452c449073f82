' Defines the data shapes a web service client sends and receives, plus the event-argument types
' that report the outcome of its asynchronous calls. TipoObj and the three TipoCarrinho classes
' hold no logic: each public property reads and writes one private backing field, and
' XmlSerializer turns these properties into XML elements and back. The property names, their
' casing and the XML type namespace therefore form the contract with the service. Each
' CompletedEventArgs class is built in the same assembly from a results array, an exception, a
' cancel flag and a caller state, and its Result property first rethrows any failure and then
' casts the first result element to the expected type. No instance shares state with another.
' Option Strict Off lets the CType calls below go through Visual Basic runtime conversion rather
' than strict compile-time casts.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.sorteios
    
    ''' <summary>
    ''' These attributes describe the class rather than change its logic. Serializable allows
    ''' runtime serialization of the private fields. DebuggerStepThrough makes the debugger step
    ''' over these accessors. DesignerCategory("code") makes the IDE open the file as code. XmlType
    ''' puts the XML type, named after the class, in the service's namespace. XmlSerializer needs a
    ''' public parameterless constructor, which the class has only because it declares none. Adding
    ''' a constructor with parameters, and no parameterless one beside it, would stop serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoObj
        
        ''' <summary>
        ''' This is the only array field not grouped under a game prefix. Like every reference field
        ''' here it stays Nothing until set or deserialized, so readers must handle a null array as
        ''' well as an empty one.
        ''' </summary>
        Private setaratori_Data_ConcursoField() As String
        
        ''' <summary>
        ''' The megasena group starts here. Each group repeats a similar set of Link, Tag, Parola,
        ''' Frase, Separatori and count fields, but the sets are not identical. Code that walks the
        ''' groups generically has to check each prefix for the members it really has.
        ''' </summary>
        Private megasena_LinkField As String
        
        Private megasena_TagConcorsoDataField As String
        
        Private megasena_ParolaConcorsoDataField As String
        
        Private megasena_TagNumeri1Field As String
        
        Private megasena_TagNumeri2Field As String
        
        ''' <summary>
        ''' This Integer defaults to 0. XmlSerializer always writes value types and has no Specified
        ''' companion here, so an incoming document that leaves this element out also yields 0. Zero
        ''' cannot be told apart from absent.
        ''' </summary>
        Private megasena_NumeroTagField As Integer
        
        Private megasena_TagProssimoField As String
        
        Private megasena_FraseProssimoField As String
        
        ''' <summary>
        ''' This array has no fixed length and no check on its contents. An empty array, a null
        ''' array, or an array holding null or duplicate entries is stored just as it is received.
        ''' </summary>
        Private megasena_SeparatoriProssimoField() As String
        
        Private megasena_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' The duplasena group has no NumeroTag integer. It adds ParolaSeparatoreSorteggi1e2, which
        ''' no other group declares.
        ''' </summary>
        Private duplasena_LinkField As String
        
        Private duplasena_TagConcorsoDataField As String
        
        Private duplasena_ParolaConcorsoDataField As String
        
        Private duplasena_TagNumeri1Field As String
        
        Private duplasena_TagNumeri2Field As String
        
        ''' <summary>
        ''' This string appears only in the duplasena group, so it has no counterpart to copy from
        ''' other games.
        ''' </summary>
        Private duplasena_ParolaSeparatoreSorteggi1e2Field As String
        
        Private duplasena_TagProssimoField As String
        
        Private duplasena_FraseProssimoField As String
        
        Private duplasena_SeparatoriProssimoField() As String
        
        Private duplasena_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' The lotofacil group drops NumeroTag and adds ParolaSeparatoreNumeri. The lotomania and
        ''' lotogol groups follow the same pattern.
        ''' </summary>
        Private lotofacil_LinkField As String
        
        Private lotofacil_TagConcorsoDataField As String
        
        Private lotofacil_ParolaConcorsoDataField As String
        
        Private lotofacil_TagNumeri1Field As String
        
        Private lotofacil_TagNumeri2Field As String
        
        ''' <summary>
        ''' This is one of three ParolaSeparatoreNumeri fields, one each in lotofacil, lotomania and
        ''' lotogol, and each is set on its own.
        ''' </summary>
        Private lotofacil_ParolaSeparatoreNumeriField As String
        
        Private lotofacil_TagProssimoField As String
        
        Private lotofacil_FraseProssimoField As String
        
        Private lotofacil_SeparatoriProssimoField() As String
        
        Private lotofacil_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' The quina group has the same members as the megasena group, including the NumeroTag
        ''' integer.
        ''' </summary>
        Private quina_LinkField As String
        
        Private quina_TagConcorsoDataField As String
        
        Private quina_ParolaConcorsoDataField As String
        
        Private quina_TagNumeri1Field As String
        
        Private quina_TagNumeri2Field As String
        
        Private quina_NumeroTagField As Integer
        
        Private quina_TagProssimoField As String
        
        Private quina_FraseProssimoField As String
        
        Private quina_SeparatoriProssimoField() As String
        
        Private quina_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' This field and its property are spelled lotomania and Lotomania, while the rest of the
        ''' group uses lotoMania and LotoMania. XML element names are case-sensitive, so making the
        ''' casing uniform would rename an element the service sends or expects.
        ''' </summary>
        Private lotomania_LinkField As String
        
        ''' <summary>
        ''' The lotoMania spelling starts here and runs through the rest of this group.
        ''' </summary>
        Private lotoMania_TagConcorsoDataField As String
        
        Private lotoMania_ParolaConcorsoDataField As String
        
        Private lotoMania_TagNumeri1Field As String
        
        Private lotoMania_TagNumeri2Field As String
        
        Private lotoMania_ParolaSeparatoreNumeriField As String
        
        Private lotoMania_TagProssimoField As String
        
        Private lotoMania_FraseProssimoField As String
        
        Private lotoMania_SeparatoriProssimoField() As String
        
        Private lotoMania_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' The loteca group has a third tag field and three extra integers, NumeroElNumeri,
        ''' NumeroEl1 and NumeroEl2. None of these is present for the number-based games above it.
        ''' </summary>
        Private loteca_LinkField As String
        
        Private loteca_TagConcorsoDataField As String
        
        Private loteca_ParolaConcorsoDataField As String
        
        Private loteca_TagNumeri1Field As String
        
        Private loteca_TagNumeri2Field As String
        
        Private loteca_TagNumeri3Field As String
        
        ''' <summary>
        ''' This Integer also defaults to 0 when the element is missing from incoming XML.
        ''' </summary>
        Private loteca_NumeroElNumeriField As Integer
        
        Private loteca_TagProssimoField As String
        
        Private loteca_FraseProssimoField As String
        
        Private loteca_SeparatoriProssimoField() As String
        
        Private loteca_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' This and the next field give loteca two separate integer settings. Nothing here links
        ''' them to each other or checks their range, so negative values are kept as given.
        ''' </summary>
        Private loteca_NumeroEl1Field As Integer
        
        Private loteca_NumeroEl2Field As Integer
        
        ''' <summary>
        ''' The lotogol group is the widest, with five tag strings, a ParolaSeparatoreNumeri, and
        ''' both NumeroElNumeri and NumeroEl1, but no NumeroEl2.
        ''' </summary>
        Private lotogol_LinkField As String
        
        Private lotogol_TagConcorsoDataField As String
        
        Private lotogol_ParolaConcorsoDataField As String
        
        Private lotogol_TagNumeri1Field As String
        
        Private lotogol_TagNumeri2Field As String
        
        ''' <summary>
        ''' TagNumeri3 through TagNumeri5 exist only here and, for TagNumeri3, in loteca.
        ''' </summary>
        Private lotogol_TagNumeri3Field As String
        
        Private lotogol_TagNumeri4Field As String
        
        Private lotogol_TagNumeri5Field As String
        
        Private lotogol_ParolaSeparatoreNumeriField As String
        
        ''' <summary>
        ''' This is the same Integer setting that loteca has, stored in its own field. Changing one
        ''' group's value never affects the other.
        ''' </summary>
        Private lotogol_NumeroElNumeriField As Integer
        
        Private lotogol_TagProssimoField As String
        
        Private lotogol_FraseProssimoField As String
        
        Private lotogol_SeparatoriProssimoField() As String
        
        Private lotogol_NumeroElProssimoField As Integer
        
        ''' <summary>
        ''' Lotogol has NumeroEl1 but no NumeroEl2, unlike loteca.
        ''' </summary>
        Private lotogol_NumeroEl1Field As Integer
        
        ''' <summary>
        ''' The property name, including its spelling, is the XML element name. Correcting the
        ''' spelling would break the match with what the service produces.
        ''' </summary>
        Public Property Setaratori_Data_Concurso() As String()
            Get
                ' The getter returns the stored array itself, so a caller that changes its
                ' elements changes this object's state as well.
                Return Me.setaratori_Data_ConcursoField
            End Get
            Set
                ' The array reference is stored without a copy. Later changes the caller makes to
                ' the array it passed in show up here.
                Me.setaratori_Data_ConcursoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Every property in this class follows the same plain get and set pattern with no
        ''' validation. Null, empty or any other string is accepted.
        ''' </summary>
        Public Property Megasena_Link() As String
            Get
                Return Me.megasena_LinkField
            End Get
            Set
                Me.megasena_LinkField = value
            End Set
        End Property
        
        Public Property Megasena_TagConcorsoData() As String
            Get
                Return Me.megasena_TagConcorsoDataField
            End Get
            Set
                Me.megasena_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Megasena_ParolaConcorsoData() As String
            Get
                Return Me.megasena_ParolaConcorsoDataField
            End Get
            Set
                Me.megasena_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Megasena_TagNumeri1() As String
            Get
                Return Me.megasena_TagNumeri1Field
            End Get
            Set
                Me.megasena_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Megasena_TagNumeri2() As String
            Get
                Return Me.megasena_TagNumeri2Field
            End Get
            Set
                Me.megasena_TagNumeri2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any Integer, including negatives, passes through unchanged. Code that uses the value as
        ''' a count or an index must do its own range check.
        ''' </summary>
        Public Property Megasena_NumeroTag() As Integer
            Get
                Return Me.megasena_NumeroTagField
            End Get
            Set
                Me.megasena_NumeroTagField = value
            End Set
        End Property
        
        Public Property Megasena_TagProssimo() As String
            Get
                Return Me.megasena_TagProssimoField
            End Get
            Set
                Me.megasena_TagProssimoField = value
            End Set
        End Property
        
        Public Property Megasena_FraseProssimo() As String
            Get
                Return Me.megasena_FraseProssimoField
            End Get
            Set
                Me.megasena_FraseProssimoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes this array as a wrapper element holding one child per entry. A null
        ''' array is left out of the output, while an empty array produces an empty wrapper.
        ''' </summary>
        Public Property Megasena_SeparatoriProssimo() As String()
            Get
                ' As with the other arrays, this returns the live reference rather than a copy.
                Return Me.megasena_SeparatoriProssimoField
            End Get
            Set
                Me.megasena_SeparatoriProssimoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A NumeroElProssimo property exists in all seven groups, each backed by its own field.
        ''' Setting one game's value leaves the others at their own values or at 0.
        ''' </summary>
        Public Property Megasena_NumeroElProssimo() As Integer
            Get
                Return Me.megasena_NumeroElProssimoField
            End Get
            Set
                Me.megasena_NumeroElProssimoField = value
            End Set
        End Property
        
        Public Property Duplasena_Link() As String
            Get
                Return Me.duplasena_LinkField
            End Get
            Set
                Me.duplasena_LinkField = value
            End Set
        End Property
        
        Public Property Duplasena_TagConcorsoData() As String
            Get
                Return Me.duplasena_TagConcorsoDataField
            End Get
            Set
                Me.duplasena_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Duplasena_ParolaConcorsoData() As String
            Get
                Return Me.duplasena_ParolaConcorsoDataField
            End Get
            Set
                Me.duplasena_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Duplasena_TagNumeri1() As String
            Get
                Return Me.duplasena_TagNumeri1Field
            End Get
            Set
                Me.duplasena_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Duplasena_TagNumeri2() As String
            Get
                Return Me.duplasena_TagNumeri2Field
            End Get
            Set
                Me.duplasena_TagNumeri2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the duplasena group has this property. Generic code that looks up a separator by
        ''' group must treat duplasena separately.
        ''' </summary>
        Public Property Duplasena_ParolaSeparatoreSorteggi1e2() As String
            Get
                Return Me.duplasena_ParolaSeparatoreSorteggi1e2Field
            End Get
            Set
                Me.duplasena_ParolaSeparatoreSorteggi1e2Field = value
            End Set
        End Property
        
        Public Property Duplasena_TagProssimo() As String
            Get
                Return Me.duplasena_TagProssimoField
            End Get
            Set
                Me.duplasena_TagProssimoField = value
            End Set
        End Property
        
        Public Property Duplasena_FraseProssimo() As String
            Get
                Return Me.duplasena_FraseProssimoField
            End Get
            Set
                Me.duplasena_FraseProssimoField = value
            End Set
        End Property
        
        Public Property Duplasena_SeparatoriProssimo() As String()
            Get
                Return Me.duplasena_SeparatoriProssimoField
            End Get
            Set
                Me.duplasena_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property Duplasena_NumeroElProssimo() As Integer
            Get
                Return Me.duplasena_NumeroElProssimoField
            End Get
            Set
                Me.duplasena_NumeroElProssimoField = value
            End Set
        End Property
        
        Public Property Lotofacil_Link() As String
            Get
                Return Me.lotofacil_LinkField
            End Get
            Set
                Me.lotofacil_LinkField = value
            End Set
        End Property
        
        Public Property Lotofacil_TagConcorsoData() As String
            Get
                Return Me.lotofacil_TagConcorsoDataField
            End Get
            Set
                Me.lotofacil_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Lotofacil_ParolaConcorsoData() As String
            Get
                Return Me.lotofacil_ParolaConcorsoDataField
            End Get
            Set
                Me.lotofacil_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Lotofacil_TagNumeri1() As String
            Get
                Return Me.lotofacil_TagNumeri1Field
            End Get
            Set
                Me.lotofacil_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Lotofacil_TagNumeri2() As String
            Get
                Return Me.lotofacil_TagNumeri2Field
            End Get
            Set
                Me.lotofacil_TagNumeri2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the lotofacil counterpart of the separator word that lotomania and lotogol also
        ''' carry.
        ''' </summary>
        Public Property Lotofacil_ParolaSeparatoreNumeri() As String
            Get
                Return Me.lotofacil_ParolaSeparatoreNumeriField
            End Get
            Set
                Me.lotofacil_ParolaSeparatoreNumeriField = value
            End Set
        End Property
        
        Public Property Lotofacil_TagProssimo() As String
            Get
                Return Me.lotofacil_TagProssimoField
            End Get
            Set
                Me.lotofacil_TagProssimoField = value
            End Set
        End Property
        
        Public Property Lotofacil_FraseProssimo() As String
            Get
                Return Me.lotofacil_FraseProssimoField
            End Get
            Set
                Me.lotofacil_FraseProssimoField = value
            End Set
        End Property
        
        Public Property Lotofacil_SeparatoriProssimo() As String()
            Get
                Return Me.lotofacil_SeparatoriProssimoField
            End Get
            Set
                Me.lotofacil_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property Lotofacil_NumeroElProssimo() As Integer
            Get
                Return Me.lotofacil_NumeroElProssimoField
            End Get
            Set
                Me.lotofacil_NumeroElProssimoField = value
            End Set
        End Property
        
        Public Property Quina_Link() As String
            Get
                Return Me.quina_LinkField
            End Get
            Set
                Me.quina_LinkField = value
            End Set
        End Property
        
        Public Property Quina_TagConcorsoData() As String
            Get
                Return Me.quina_TagConcorsoDataField
            End Get
            Set
                Me.quina_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Quina_ParolaConcorsoData() As String
            Get
                Return Me.quina_ParolaConcorsoDataField
            End Get
            Set
                Me.quina_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Quina_TagNumeri1() As String
            Get
                Return Me.quina_TagNumeri1Field
            End Get
            Set
                Me.quina_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Quina_TagNumeri2() As String
            Get
                Return Me.quina_TagNumeri2Field
            End Get
            Set
                Me.quina_TagNumeri2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the second and last NumeroTag property, matching the one in the megasena group.
        ''' </summary>
        Public Property Quina_NumeroTag() As Integer
            Get
                Return Me.quina_NumeroTagField
            End Get
            Set
                Me.quina_NumeroTagField = value
            End Set
        End Property
        
        Public Property Quina_TagProssimo() As String
            Get
                Return Me.quina_TagProssimoField
            End Get
            Set
                Me.quina_TagProssimoField = value
            End Set
        End Property
        
        Public Property Quina_FraseProssimo() As String
            Get
                Return Me.quina_FraseProssimoField
            End Get
            Set
                Me.quina_FraseProssimoField = value
            End Set
        End Property
        
        Public Property Quina_SeparatoriProssimo() As String()
            Get
                Return Me.quina_SeparatoriProssimoField
            End Get
            Set
                Me.quina_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property Quina_NumeroElProssimo() As Integer
            Get
                Return Me.quina_NumeroElProssimoField
            End Get
            Set
                Me.quina_NumeroElProssimoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the single property in the group that uses Lotomania casing. The ones that
        ''' follow use LotoMania.
        ''' </summary>
        Public Property Lotomania_Link() As String
            Get
                Return Me.lotomania_LinkField
            End Get
            Set
                Me.lotomania_LinkField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The capital M is part of the serialized element name. Keep it as it is when mapping to
        ''' or from the service.
        ''' </summary>
        Public Property LotoMania_TagConcorsoData() As String
            Get
                Return Me.lotoMania_TagConcorsoDataField
            End Get
            Set
                Me.lotoMania_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property LotoMania_ParolaConcorsoData() As String
            Get
                Return Me.lotoMania_ParolaConcorsoDataField
            End Get
            Set
                Me.lotoMania_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property LotoMania_TagNumeri1() As String
            Get
                Return Me.lotoMania_TagNumeri1Field
            End Get
            Set
                Me.lotoMania_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property LotoMania_TagNumeri2() As String
            Get
                Return Me.lotoMania_TagNumeri2Field
            End Get
            Set
                Me.lotoMania_TagNumeri2Field = value
            End Set
        End Property
        
        Public Property LotoMania_ParolaSeparatoreNumeri() As String
            Get
                Return Me.lotoMania_ParolaSeparatoreNumeriField
            End Get
            Set
                Me.lotoMania_ParolaSeparatoreNumeriField = value
            End Set
        End Property
        
        Public Property LotoMania_TagProssimo() As String
            Get
                Return Me.lotoMania_TagProssimoField
            End Get
            Set
                Me.lotoMania_TagProssimoField = value
            End Set
        End Property
        
        Public Property LotoMania_FraseProssimo() As String
            Get
                Return Me.lotoMania_FraseProssimoField
            End Get
            Set
                Me.lotoMania_FraseProssimoField = value
            End Set
        End Property
        
        Public Property LotoMania_SeparatoriProssimo() As String()
            Get
                Return Me.lotoMania_SeparatoriProssimoField
            End Get
            Set
                Me.lotoMania_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property LotoMania_NumeroElProssimo() As Integer
            Get
                Return Me.lotoMania_NumeroElProssimoField
            End Get
            Set
                Me.lotoMania_NumeroElProssimoField = value
            End Set
        End Property
        
        Public Property Loteca_Link() As String
            Get
                Return Me.loteca_LinkField
            End Get
            Set
                Me.loteca_LinkField = value
            End Set
        End Property
        
        Public Property Loteca_TagConcorsoData() As String
            Get
                Return Me.loteca_TagConcorsoDataField
            End Get
            Set
                Me.loteca_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Loteca_ParolaConcorsoData() As String
            Get
                Return Me.loteca_ParolaConcorsoDataField
            End Get
            Set
                Me.loteca_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Loteca_TagNumeri1() As String
            Get
                Return Me.loteca_TagNumeri1Field
            End Get
            Set
                Me.loteca_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Loteca_TagNumeri2() As String
            Get
                Return Me.loteca_TagNumeri2Field
            End Get
            Set
                Me.loteca_TagNumeri2Field = value
            End Set
        End Property
        
        Public Property Loteca_TagNumeri3() As String
            Get
                Return Me.loteca_TagNumeri3Field
            End Get
            Set
                Me.loteca_TagNumeri3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Loteca and lotogol each have a NumeroElNumeri property. They are independent, and a
        ''' missing element reads back as 0.
        ''' </summary>
        Public Property Loteca_NumeroElNumeri() As Integer
            Get
                Return Me.loteca_NumeroElNumeriField
            End Get
            Set
                Me.loteca_NumeroElNumeriField = value
            End Set
        End Property
        
        Public Property Loteca_TagProssimo() As String
            Get
                Return Me.loteca_TagProssimoField
            End Get
            Set
                Me.loteca_TagProssimoField = value
            End Set
        End Property
        
        Public Property Loteca_FraseProssimo() As String
            Get
                Return Me.loteca_FraseProssimoField
            End Get
            Set
                Me.loteca_FraseProssimoField = value
            End Set
        End Property
        
        Public Property Loteca_SeparatoriProssimo() As String()
            Get
                Return Me.loteca_SeparatoriProssimoField
            End Get
            Set
                Me.loteca_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property Loteca_NumeroElProssimo() As Integer
            Get
                Return Me.loteca_NumeroElProssimoField
            End Get
            Set
                Me.loteca_NumeroElProssimoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' NumeroEl1 here and in lotogol are separate values, each with its own backing field.
        ''' </summary>
        Public Property Loteca_NumeroEl1() As Integer
            Get
                Return Me.loteca_NumeroEl1Field
            End Get
            Set
                Me.loteca_NumeroEl1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only the loteca group has NumeroEl2.
        ''' </summary>
        Public Property Loteca_NumeroEl2() As Integer
            Get
                Return Me.loteca_NumeroEl2Field
            End Get
            Set
                Me.loteca_NumeroEl2Field = value
            End Set
        End Property
        
        Public Property Lotogol_Link() As String
            Get
                Return Me.lotogol_LinkField
            End Get
            Set
                Me.lotogol_LinkField = value
            End Set
        End Property
        
        Public Property Lotogol_TagConcorsoData() As String
            Get
                Return Me.lotogol_TagConcorsoDataField
            End Get
            Set
                Me.lotogol_TagConcorsoDataField = value
            End Set
        End Property
        
        Public Property Lotogol_ParolaConcorsoData() As String
            Get
                Return Me.lotogol_ParolaConcorsoDataField
            End Get
            Set
                Me.lotogol_ParolaConcorsoDataField = value
            End Set
        End Property
        
        Public Property Lotogol_TagNumeri1() As String
            Get
                Return Me.lotogol_TagNumeri1Field
            End Get
            Set
                Me.lotogol_TagNumeri1Field = value
            End Set
        End Property
        
        Public Property Lotogol_TagNumeri2() As String
            Get
                Return Me.lotogol_TagNumeri2Field
            End Get
            Set
                Me.lotogol_TagNumeri2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Lotogol keeps TagNumeri3 through TagNumeri5 as separate string properties rather than an
        ''' array. Adding a sixth would need a new property, which would also change the XML
        ''' contract.
        ''' </summary>
        Public Property Lotogol_TagNumeri3() As String
            Get
                Return Me.lotogol_TagNumeri3Field
            End Get
            Set
                Me.lotogol_TagNumeri3Field = value
            End Set
        End Property
        
        Public Property Lotogol_TagNumeri4() As String
            Get
                Return Me.lotogol_TagNumeri4Field
            End Get
            Set
                Me.lotogol_TagNumeri4Field = value
            End Set
        End Property
        
        Public Property Lotogol_TagNumeri5() As String
            Get
                Return Me.lotogol_TagNumeri5Field
            End Get
            Set
                Me.lotogol_TagNumeri5Field = value
            End Set
        End Property
        
        Public Property Lotogol_ParolaSeparatoreNumeri() As String
            Get
                Return Me.lotogol_ParolaSeparatoreNumeriField
            End Get
            Set
                Me.lotogol_ParolaSeparatoreNumeriField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This holds the lotogol value of NumeroElNumeri, apart from the loteca one.
        ''' </summary>
        Public Property Lotogol_NumeroElNumeri() As Integer
            Get
                Return Me.lotogol_NumeroElNumeriField
            End Get
            Set
                Me.lotogol_NumeroElNumeriField = value
            End Set
        End Property
        
        Public Property Lotogol_TagProssimo() As String
            Get
                Return Me.lotogol_TagProssimoField
            End Get
            Set
                Me.lotogol_TagProssimoField = value
            End Set
        End Property
        
        Public Property Lotogol_FraseProssimo() As String
            Get
                Return Me.lotogol_FraseProssimoField
            End Get
            Set
                Me.lotogol_FraseProssimoField = value
            End Set
        End Property
        
        Public Property Lotogol_SeparatoriProssimo() As String()
            Get
                Return Me.lotogol_SeparatoriProssimoField
            End Get
            Set
                Me.lotogol_SeparatoriProssimoField = value
            End Set
        End Property
        
        Public Property Lotogol_NumeroElProssimo() As Integer
            Get
                Return Me.lotogol_NumeroElProssimoField
            End Get
            Set
                Me.lotogol_NumeroElProssimoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last property of TipoObj. XmlSerializer writes elements in the reflected
        ''' order of the properties, so moving members around can change the element sequence the
        ''' service receives.
        ''' </summary>
        Public Property Lotogol_NumeroEl1() As Integer
            Get
                Return Me.lotogol_NumeroEl1Field
            End Get
            Set
                Me.lotogol_NumeroEl1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is a flat string bag with fifteen properties. It differs from the lotomania and
    ''' lotofacil types only by the extra NomeJogoVirada property. Its XML type name comes from the
    ''' class name, so the three cart types cannot stand in for one another even where their members
    ''' match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoCarrinhoMegasena
        
        Private nomeJogoField As String
        
        ''' <summary>
        ''' NomeJogoVirada is declared only in the megasena cart type.
        ''' </summary>
        Private nomeJogoViradaField As String
        
        Private h1NomeJogoField As String
        
        Private dimScreenField As String
        
        Private classNameField As String
        
        Private hiddenField As String
        
        Private alertField As String
        
        Private displayblockField As String
        
        Private fecharModalAlertaField As String
        
        Private aumentarnumeroField As String
        
        Private classDataSelecionarNumeroField As String
        
        Private colocarnocarrinhoField As String
        
        Private idNumeroField As String
        
        Private suacontaField As String
        
        Private navigateField As String
        
        ''' <summary>
        ''' Every member of this class is a String with a plain accessor and no checks. Values that
        ''' look numeric or structured stay as text, and any parsing is left to whoever reads them.
        ''' </summary>
        Public Property NomeJogo() As String
            Get
                Return Me.nomeJogoField
            End Get
            Set
                Me.nomeJogoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other string members, this is Nothing until assigned, and XmlSerializer leaves
        ''' Nothing values out of the XML it writes.
        ''' </summary>
        Public Property NomeJogoVirada() As String
            Get
                Return Me.nomeJogoViradaField
            End Get
            Set
                Me.nomeJogoViradaField = value
            End Set
        End Property
        
        Public Property H1NomeJogo() As String
            Get
                Return Me.h1NomeJogoField
            End Get
            Set
                Me.h1NomeJogoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DimScreen is kept as a String, not a number. Any arithmetic on it needs an explicit
        ''' conversion that can fail on empty or non-numeric text.
        ''' </summary>
        Public Property DimScreen() As String
            Get
                Return Me.dimScreenField
            End Get
            Set
                Me.dimScreenField = value
            End Set
        End Property
        
        Public Property ClassName() As String
            Get
                Return Me.classNameField
            End Get
            Set
                Me.classNameField = value
            End Set
        End Property
        
        Public Property Hidden() As String
            Get
                Return Me.hiddenField
            End Get
            Set
                Me.hiddenField = value
            End Set
        End Property
        
        Public Property Alert() As String
            Get
                Return Me.alertField
            End Get
            Set
                Me.alertField = value
            End Set
        End Property
        
        Public Property Displayblock() As String
            Get
                Return Me.displayblockField
            End Get
            Set
                Me.displayblockField = value
            End Set
        End Property
        
        Public Property FecharModalAlerta() As String
            Get
                Return Me.fecharModalAlertaField
            End Get
            Set
                Me.fecharModalAlertaField = value
            End Set
        End Property
        
        Public Property Aumentarnumero() As String
            Get
                Return Me.aumentarnumeroField
            End Get
            Set
                Me.aumentarnumeroField = value
            End Set
        End Property
        
        Public Property ClassDataSelecionarNumero() As String
            Get
                Return Me.classDataSelecionarNumeroField
            End Get
            Set
                Me.classDataSelecionarNumeroField = value
            End Set
        End Property
        
        Public Property Colocarnocarrinho() As String
            Get
                Return Me.colocarnocarrinhoField
            End Get
            Set
                Me.colocarnocarrinhoField = value
            End Set
        End Property
        
        Public Property IdNumero() As String
            Get
                Return Me.idNumeroField
            End Get
            Set
                Me.idNumeroField = value
            End Set
        End Property
        
        Public Property Suaconta() As String
            Get
                Return Me.suacontaField
            End Get
            Set
                Me.suacontaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last of the fifteen members. Renaming any of them changes the element the
        ''' serializer reads or writes.
        ''' </summary>
        Public Property Navigate() As String
            Get
                Return Me.navigateField
            End Get
            Set
                Me.navigateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class has the same fourteen members as the lotofacil cart type, without NomeJogoVirada.
    ''' Because the XML type name follows the class name, it is still serialized as a distinct type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoCarrinhoLotomania
        
        ''' <summary>
        ''' The field layout matches the lotofacil class one for one. A change made to one class is
        ''' not reflected in the other.
        ''' </summary>
        Private nomeJogoField As String
        
        Private h1NomeJogoField As String
        
        Private dimScreenField As String
        
        Private classNameField As String
        
        Private hiddenField As String
        
        Private alertField As String
        
        Private displayblockField As String
        
        Private fecharModalAlertaField As String
        
        Private aumentarnumeroField As String
        
        Private classDataSelecionarNumeroField As String
        
        Private colocarnocarrinhoField As String
        
        Private idNumeroField As String
        
        Private suacontaField As String
        
        Private navigateField As String
        
        ''' <summary>
        ''' As in the other cart types, every property is a String that is stored and returned
        ''' unchanged.
        ''' </summary>
        Public Property NomeJogo() As String
            Get
                Return Me.nomeJogoField
            End Get
            Set
                Me.nomeJogoField = value
            End Set
        End Property
        
        Public Property H1NomeJogo() As String
            Get
                Return Me.h1NomeJogoField
            End Get
            Set
                Me.h1NomeJogoField = value
            End Set
        End Property
        
        Public Property DimScreen() As String
            Get
                Return Me.dimScreenField
            End Get
            Set
                Me.dimScreenField = value
            End Set
        End Property
        
        Public Property ClassName() As String
            Get
                Return Me.classNameField
            End Get
            Set
                Me.classNameField = value
            End Set
        End Property
        
        Public Property Hidden() As String
            Get
                Return Me.hiddenField
            End Get
            Set
                Me.hiddenField = value
            End Set
        End Property
        
        Public Property Alert() As String
            Get
                Return Me.alertField
            End Get
            Set
                Me.alertField = value
            End Set
        End Property
        
        Public Property Displayblock() As String
            Get
                Return Me.displayblockField
            End Get
            Set
                Me.displayblockField = value
            End Set
        End Property
        
        Public Property FecharModalAlerta() As String
            Get
                Return Me.fecharModalAlertaField
            End Get
            Set
                Me.fecharModalAlertaField = value
            End Set
        End Property
        
        Public Property Aumentarnumero() As String
            Get
                Return Me.aumentarnumeroField
            End Get
            Set
                Me.aumentarnumeroField = value
            End Set
        End Property
        
        Public Property ClassDataSelecionarNumero() As String
            Get
                Return Me.classDataSelecionarNumeroField
            End Get
            Set
                Me.classDataSelecionarNumeroField = value
            End Set
        End Property
        
        Public Property Colocarnocarrinho() As String
            Get
                Return Me.colocarnocarrinhoField
            End Get
            Set
                Me.colocarnocarrinhoField = value
            End Set
        End Property
        
        Public Property IdNumero() As String
            Get
                Return Me.idNumeroField
            End Get
            Set
                Me.idNumeroField = value
            End Set
        End Property
        
        Public Property Suaconta() As String
            Get
                Return Me.suacontaField
            End Get
            Set
                Me.suacontaField = value
            End Set
        End Property
        
        Public Property Navigate() As String
            Get
                Return Me.navigateField
            End Get
            Set
                Me.navigateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class has the same fourteen members as the lotomania cart type. Copying values between
    ''' the two has to go property by property, because the types are unrelated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://telmetec2.com/")>  _
    Public Class TipoCarrinhoLotofacil
        
        Private nomeJogoField As String
        
        Private h1NomeJogoField As String
        
        Private dimScreenField As String
        
        Private classNameField As String
        
        Private hiddenField As String
        
        Private alertField As String
        
        Private displayblockField As String
        
        Private fecharModalAlertaField As String
        
        Private aumentarnumeroField As String
        
        Private classDataSelecionarNumeroField As String
        
        Private colocarnocarrinhoField As String
        
        Private idNumeroField As String
        
        Private suacontaField As String
        
        Private navigateField As String
        
        ''' <summary>
        ''' This accessor, like every other here, keeps no state beyond its single backing field.
        ''' </summary>
        Public Property NomeJogo() As String
            Get
                Return Me.nomeJogoField
            End Get
            Set
                Me.nomeJogoField = value
            End Set
        End Property
        
        Public Property H1NomeJogo() As String
            Get
                Return Me.h1NomeJogoField
            End Get
            Set
                Me.h1NomeJogoField = value
            End Set
        End Property
        
        Public Property DimScreen() As String
            Get
                Return Me.dimScreenField
            End Get
            Set
                Me.dimScreenField = value
            End Set
        End Property
        
        Public Property ClassName() As String
            Get
                Return Me.classNameField
            End Get
            Set
                Me.classNameField = value
            End Set
        End Property
        
        Public Property Hidden() As String
            Get
                Return Me.hiddenField
            End Get
            Set
                Me.hiddenField = value
            End Set
        End Property
        
        Public Property Alert() As String
            Get
                Return Me.alertField
            End Get
            Set
                Me.alertField = value
            End Set
        End Property
        
        Public Property Displayblock() As String
            Get
                Return Me.displayblockField
            End Get
            Set
                Me.displayblockField = value
            End Set
        End Property
        
        Public Property FecharModalAlerta() As String
            Get
                Return Me.fecharModalAlertaField
            End Get
            Set
                Me.fecharModalAlertaField = value
            End Set
        End Property
        
        Public Property Aumentarnumero() As String
            Get
                Return Me.aumentarnumeroField
            End Get
            Set
                Me.aumentarnumeroField = value
            End Set
        End Property
        
        Public Property ClassDataSelecionarNumero() As String
            Get
                Return Me.classDataSelecionarNumeroField
            End Get
            Set
                Me.classDataSelecionarNumeroField = value
            End Set
        End Property
        
        Public Property Colocarnocarrinho() As String
            Get
                Return Me.colocarnocarrinhoField
            End Get
            Set
                Me.colocarnocarrinhoField = value
            End Set
        End Property
        
        Public Property IdNumero() As String
            Get
                Return Me.idNumeroField
            End Get
            Set
                Me.idNumeroField = value
            End Set
        End Property
        
        Public Property Suaconta() As String
            Get
                Return Me.suacontaField
            End Get
            Set
                Me.suacontaField = value
            End Set
        End Property
        
        Public Property Navigate() As String
            Get
                Return Me.navigateField
            End Get
            Set
                Me.navigateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class carries the outcome of an asynchronous call whose result is a String. Error,
    ''' Cancelled and UserState come from the base class, and this class only adds typed access to
    ''' the results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StringJogoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This holds the raw result values in the order they were supplied. Only element 0 is ever
        ''' read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can create these arguments.
        ''' Consumers receive them and do not build them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception, the cancel flag and the caller state.
            ' RaiseExceptionIfNecessary reads these later.
            MyBase.New(exception, cancelled, userState)
            ' The array reference is kept without a copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A read can throw instead of returning, so handlers should check Error and Cancelled
        ''' first or be ready to catch.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This check runs before the array is touched. When Error is set it throws a
                ' TargetInvocationException wrapping that error, and when Cancelled is true it
                ' throws an InvalidOperationException, so a failed call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType to String goes through runtime conversion. For
                ' example, results(0) holding the boxed Integer 42 returns "42", Nothing returns
                ' Nothing, and an empty results array throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This has the same structure as the String completion class above. Its Result also rethrows
    ''' failures before converting element 0 to String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StringJogoProgrammiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is converted through the same runtime path, so a non-String value that
                ' the runtime can convert comes back as its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as TipoCarrinhoLoteca. Its Result rethrows Error
    ''' or cancellation before the cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoLotecaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoCarrinhoLoteca
            Get
                Me.RaiseExceptionIfNecessary
                ' Casting Object to a class type does no value conversion. A different object type
                ' throws InvalidCastException, and Nothing comes back as Nothing.
                Return CType(Me.results(0),TipoCarrinhoLoteca)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as the lotofacil cart class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoLotofacilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoCarrinhoLotofacil
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must already be a TipoCarrinhoLotofacil. A lotomania cart with the
                ' same fields would still fail the cast, because the classes are unrelated.
                Return CType(Me.results(0),TipoCarrinhoLotofacil)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as the lotomania cart class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoLotomaniaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoCarrinhoLotomania
            Get
                Me.RaiseExceptionIfNecessary
                ' As above, an object of any other type in element 0 throws InvalidCastException,
                ' and Nothing passes through.
                Return CType(Me.results(0),TipoCarrinhoLotomania)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as the megasena cart class, the only cart type
    ''' with NomeJogoVirada.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoMegasenaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoCarrinhoMegasena
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast expects exactly a TipoCarrinhoMegasena. Neither of the other cart types
                ' is accepted.
                Return CType(Me.results(0),TipoCarrinhoMegasena)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as TipoObj, the settings bag defined at the top
    ''' of this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagSeparatoriGiochiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoObj
            Get
                Me.RaiseExceptionIfNecessary
                ' A successful read hands back the TipoObj instance held in the results array, not
                ' a copy. Changes the handler makes to it are visible to anyone else holding the
                ' same arguments.
                Return CType(Me.results(0),TipoObj)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This carries the asynchronous result typed as TipoJatualLotogol, following the same
    ''' check-then-cast order as the other completion classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagAtualLotogolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TipoJatualLotogol
            Get
                Me.RaiseExceptionIfNecessary
                ' If Error is set or the call was cancelled, this line is never reached. Otherwise
                ' element 0 is cast to TipoJatualLotogol, and a mismatched type throws
                ' InvalidCastException.
                Return CType(Me.results(0),TipoJatualLotogol)
            End Get
        End Property
    End Class
End Namespace
