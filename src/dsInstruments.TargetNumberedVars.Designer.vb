'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInstruments"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class dsInstruments
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class dtTargetDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtTargetRow)
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.NoInlining),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.column01 = MyBase.Columns(EncodedText.Lookup(107868))
            Me.column02 = MyBase.Columns(EncodedText.Lookup(107876))
            Me.column03 = MyBase.Columns(EncodedText.Lookup(107888))
            Me.column04 = MyBase.Columns(EncodedText.Lookup(107904))
            Me.column05 = MyBase.Columns(EncodedText.Lookup(107920))
            Me.column06 = MyBase.Columns(EncodedText.Lookup(107944))
            Me.column07 = MyBase.Columns(EncodedText.Lookup(107964))
            Me.column08 = MyBase.Columns(EncodedText.Lookup(107994))
            Me.column09 = MyBase.Columns(EncodedText.Lookup(108026))
            Me.column10 = MyBase.Columns(EncodedText.Lookup(108064))
            Me.column11 = MyBase.Columns(EncodedText.Lookup(108106))
            Me.column12 = MyBase.Columns(EncodedText.Lookup(108124))
            Me.column13 = MyBase.Columns(EncodedText.Lookup(108142))
            Me.column14 = MyBase.Columns(EncodedText.Lookup(108160))
            Me.column15 = MyBase.Columns(EncodedText.Lookup(108178))
            Me.column16 = MyBase.Columns(EncodedText.Lookup(108196))
            Me.column17 = MyBase.Columns(EncodedText.Lookup(108226))
            Me.column18 = MyBase.Columns(EncodedText.Lookup(108242))
            Me.column19 = MyBase.Columns(EncodedText.Lookup(108264))
            Me.column20 = MyBase.Columns(EncodedText.Lookup(108296))
            Me.column21 = MyBase.Columns(EncodedText.Lookup(108334))
            Me.column22 = MyBase.Columns(EncodedText.Lookup(108364))
            Me.column23 = MyBase.Columns(EncodedText.Lookup(108396))
            Me.column24 = MyBase.Columns(EncodedText.Lookup(108430))
            Me.column25 = MyBase.Columns(EncodedText.Lookup(108464))
            Me.column26 = MyBase.Columns(EncodedText.Lookup(108480))
            Me.column27 = MyBase.Columns(EncodedText.Lookup(108516))
            Me.column28 = MyBase.Columns(EncodedText.Lookup(108538))
            Me.column29 = MyBase.Columns(EncodedText.Lookup(108582))
            Me.column30 = MyBase.Columns(EncodedText.Lookup(108616))
            Me.column31 = MyBase.Columns(EncodedText.Lookup(108638))
            Me.column32 = MyBase.Columns(EncodedText.Lookup(108672))
            Me.column33 = MyBase.Columns(EncodedText.Lookup(108716))
            Me.column34 = MyBase.Columns(EncodedText.Lookup(108736))
            Me.column35 = MyBase.Columns(EncodedText.Lookup(108758))
            Me.column36 = MyBase.Columns(EncodedText.Lookup(108772))
            Me.column37 = MyBase.Columns(EncodedText.Lookup(108786))
            Me.column38 = MyBase.Columns(EncodedText.Lookup(108800))
            Me.column39 = MyBase.Columns(EncodedText.Lookup(108814))
            Me.column40 = MyBase.Columns(EncodedText.Lookup(108838))
            Me.column41 = MyBase.Columns(EncodedText.Lookup(108866))
            Me.column42 = MyBase.Columns(EncodedText.Lookup(108896))
            Me.column43 = MyBase.Columns(EncodedText.Lookup(108920))
            Me.column44 = MyBase.Columns(EncodedText.Lookup(108954))
            Me.column45 = MyBase.Columns(EncodedText.Lookup(108980))
            Me.column46 = MyBase.Columns(EncodedText.Lookup(109006))
            Me.column47 = MyBase.Columns(EncodedText.Lookup(109048))
            Me.column48 = MyBase.Columns(EncodedText.Lookup(109090))
            Me.column49 = MyBase.Columns(EncodedText.Lookup(109132))
            Me.column50 = MyBase.Columns(EncodedText.Lookup(109174))
            Me.column51 = MyBase.Columns(EncodedText.Lookup(109218))
            Me.column52 = MyBase.Columns(EncodedText.Lookup(109242))
            Me.column53 = MyBase.Columns(EncodedText.Lookup(109268))
            Me.column54 = MyBase.Columns(EncodedText.Lookup(109294))
            Me.column55 = MyBase.Columns(EncodedText.Lookup(109320))
            Me.column56 = MyBase.Columns(EncodedText.Lookup(109346))
            Me.column57 = MyBase.Columns(EncodedText.Lookup(109372))
            Me.column58 = MyBase.Columns(EncodedText.Lookup(109398))
            Me.column59 = MyBase.Columns(EncodedText.Lookup(109424))
            Me.column60 = MyBase.Columns(EncodedText.Lookup(109450))
            Me.column61 = MyBase.Columns(EncodedText.Lookup(109476))
            Me.column62 = MyBase.Columns(EncodedText.Lookup(109504))
            Me.column63 = MyBase.Columns(EncodedText.Lookup(109532))
            Me.column64 = MyBase.Columns(EncodedText.Lookup(109560))
            Me.column65 = MyBase.Columns(EncodedText.Lookup(109588))
            Me.column66 = MyBase.Columns(EncodedText.Lookup(109616))
            Me.column67 = MyBase.Columns(EncodedText.Lookup(109644))
            Me.column68 = MyBase.Columns(EncodedText.Lookup(109672))
            Me.column69 = MyBase.Columns(EncodedText.Lookup(109700))
            Me.column70 = MyBase.Columns(EncodedText.Lookup(109728))
            Me.column71 = MyBase.Columns(EncodedText.Lookup(109756))
            Me.column72 = MyBase.Columns(EncodedText.Lookup(109784))
            Me.column73 = MyBase.Columns(EncodedText.Lookup(109812))
            Me.column74 = MyBase.Columns(EncodedText.Lookup(109840))
            Me.column75 = MyBase.Columns(EncodedText.Lookup(109868))
            Me.column76 = MyBase.Columns(EncodedText.Lookup(109896))
            Me.column77 = MyBase.Columns(EncodedText.Lookup(109924))
            Me.column78 = MyBase.Columns(EncodedText.Lookup(109952))
            Me.column79 = MyBase.Columns(EncodedText.Lookup(109990))
            Me.column80 = MyBase.Columns(EncodedText.Lookup(110014))
            Me.column81 = MyBase.Columns(EncodedText.Lookup(110054))
            Me.column82 = MyBase.Columns(EncodedText.Lookup(110078))
            Me.column83 = MyBase.Columns(EncodedText.Lookup(110094))
        End Sub
        
    End Class
    
End Class
