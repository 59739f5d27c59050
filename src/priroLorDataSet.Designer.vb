Option Strict Off
Option Explicit On

Partial Public Class priroLorDataSet
    Inherits Global.System.Data.DataSet
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private tablep39 As p39DataTable
    
    Private tableRazonS As RazonSDataTable
    
    Private tablep54 As p54DataTable
    
    Private tablep55 As p55DataTable
    
    Private tablep56 As p56DataTable
    
    Private tablep0 As p0DataTable
    
    Private tablep61 As p61DataTable
    
    Private tablep63 As p63DataTable
    
    Private tablep6465 As p6465DataTable
    
    Private tablep66 As p66DataTable
    
    Private tablep69 As p69DataTable
    
    Private tablep71 As p71DataTable
    
    Private tablep73 As p73DataTable
    
    Private tablep75 As p75DataTable
    
    Private tablep76 As p76DataTable
    
    Private tablep78 As p78DataTable
    
    Private tablep83 As p83DataTable
    
    Private tablep85 As p85DataTable
    
    Private tablep87 As p87DataTable
    
    Private tablep88 As p88DataTable
    
    Private tableP91 As P91DataTable
    
    Private tablep94 As p94DataTable
    
    Private tablep112 As p112DataTable
    
    Private tablep127 As p127DataTable
    
    Private tablep130 As p130DataTable
    
    Private tablep131 As p131DataTable
    
    Private tablep139 As p139DataTable
    
    Private tablep151 As p151DataTable
    
    Private tablep190 As p190DataTable
    
    Private tablep195 As p195DataTable
    
    Private tablep200 As p200DataTable
    
    Private tablep207 As p207DataTable
    
    Private tablep214 As p214DataTable
    
    Private tablep139bkp As p139bkpDataTable
    
    Private tablep75b As p75bDataTable
    
    Private tablep1301 As p1301DataTable
    
    Private tablep214d As p214dDataTable
    
    Private tablep169 As p169DataTable
    
    Private tablep170 As p170DataTable
    
    Private tablep175 As p175DataTable
    
    Private tablep175b As p175bDataTable
    
    Private tablep180 As p180DataTable
    
    Private tablep185 As p185DataTable
    
    Private tablep175c As p175cDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p175b() As p175bDataTable
        Get
            Return Me.tablep175b
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p180() As p180DataTable
        Get
            Return Me.tablep180
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p185() As p185DataTable
        Get
            Return Me.tablep185
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property p175c() As p175cDataTable
        Get
            Return Me.tablep175c
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As priroLorDataSet = CType(MyBase.Clone,priroLorDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("p39")) Is Nothing) Then
                MyBase.Tables.Add(New p39DataTable(ds.Tables("p39")))
            End If
            If (Not (ds.Tables("RazonS")) Is Nothing) Then
                MyBase.Tables.Add(New RazonSDataTable(ds.Tables("RazonS")))
            End If
            If (Not (ds.Tables("p54")) Is Nothing) Then
                MyBase.Tables.Add(New p54DataTable(ds.Tables("p54")))
            End If
            If (Not (ds.Tables("p55")) Is Nothing) Then
                MyBase.Tables.Add(New p55DataTable(ds.Tables("p55")))
            End If
            If (Not (ds.Tables("p56")) Is Nothing) Then
                MyBase.Tables.Add(New p56DataTable(ds.Tables("p56")))
            End If
            If (Not (ds.Tables("p0")) Is Nothing) Then
                MyBase.Tables.Add(New p0DataTable(ds.Tables("p0")))
            End If
            If (Not (ds.Tables("p61")) Is Nothing) Then
                MyBase.Tables.Add(New p61DataTable(ds.Tables("p61")))
            End If
            If (Not (ds.Tables("p63")) Is Nothing) Then
                MyBase.Tables.Add(New p63DataTable(ds.Tables("p63")))
            End If
            If (Not (ds.Tables("p6465")) Is Nothing) Then
                MyBase.Tables.Add(New p6465DataTable(ds.Tables("p6465")))
            End If
            If (Not (ds.Tables("p66")) Is Nothing) Then
                MyBase.Tables.Add(New p66DataTable(ds.Tables("p66")))
            End If
            If (Not (ds.Tables("p69")) Is Nothing) Then
                MyBase.Tables.Add(New p69DataTable(ds.Tables("p69")))
            End If
            If (Not (ds.Tables("p71")) Is Nothing) Then
                MyBase.Tables.Add(New p71DataTable(ds.Tables("p71")))
            End If
            If (Not (ds.Tables("p73")) Is Nothing) Then
                MyBase.Tables.Add(New p73DataTable(ds.Tables("p73")))
            End If
            If (Not (ds.Tables("p75")) Is Nothing) Then
                MyBase.Tables.Add(New p75DataTable(ds.Tables("p75")))
            End If
            If (Not (ds.Tables("p76")) Is Nothing) Then
                MyBase.Tables.Add(New p76DataTable(ds.Tables("p76")))
            End If
            If (Not (ds.Tables("p78")) Is Nothing) Then
                MyBase.Tables.Add(New p78DataTable(ds.Tables("p78")))
            End If
            If (Not (ds.Tables("p83")) Is Nothing) Then
                MyBase.Tables.Add(New p83DataTable(ds.Tables("p83")))
            End If
            If (Not (ds.Tables("p85")) Is Nothing) Then
                MyBase.Tables.Add(New p85DataTable(ds.Tables("p85")))
            End If
            If (Not (ds.Tables("p87")) Is Nothing) Then
                MyBase.Tables.Add(New p87DataTable(ds.Tables("p87")))
            End If
            If (Not (ds.Tables("p88")) Is Nothing) Then
                MyBase.Tables.Add(New p88DataTable(ds.Tables("p88")))
            End If
            If (Not (ds.Tables("P91")) Is Nothing) Then
                MyBase.Tables.Add(New P91DataTable(ds.Tables("P91")))
            End If
            If (Not (ds.Tables("p94")) Is Nothing) Then
                MyBase.Tables.Add(New p94DataTable(ds.Tables("p94")))
            End If
            If (Not (ds.Tables("p112")) Is Nothing) Then
                MyBase.Tables.Add(New p112DataTable(ds.Tables("p112")))
            End If
            If (Not (ds.Tables("p127")) Is Nothing) Then
                MyBase.Tables.Add(New p127DataTable(ds.Tables("p127")))
            End If
            If (Not (ds.Tables("p130")) Is Nothing) Then
                MyBase.Tables.Add(New p130DataTable(ds.Tables("p130")))
            End If
            If (Not (ds.Tables("p131")) Is Nothing) Then
                MyBase.Tables.Add(New p131DataTable(ds.Tables("p131")))
            End If
            If (Not (ds.Tables("p139")) Is Nothing) Then
                MyBase.Tables.Add(New p139DataTable(ds.Tables("p139")))
            End If
            If (Not (ds.Tables("p151")) Is Nothing) Then
                MyBase.Tables.Add(New p151DataTable(ds.Tables("p151")))
            End If
            If (Not (ds.Tables("p190")) Is Nothing) Then
                MyBase.Tables.Add(New p190DataTable(ds.Tables("p190")))
            End If
            If (Not (ds.Tables("p195")) Is Nothing) Then
                MyBase.Tables.Add(New p195DataTable(ds.Tables("p195")))
            End If
            If (Not (ds.Tables("p200")) Is Nothing) Then
                MyBase.Tables.Add(New p200DataTable(ds.Tables("p200")))
            End If
            If (Not (ds.Tables("p207")) Is Nothing) Then
                MyBase.Tables.Add(New p207DataTable(ds.Tables("p207")))
            End If
            If (Not (ds.Tables("p214")) Is Nothing) Then
                MyBase.Tables.Add(New p214DataTable(ds.Tables("p214")))
            End If
            If (Not (ds.Tables("p139bkp")) Is Nothing) Then
                MyBase.Tables.Add(New p139bkpDataTable(ds.Tables("p139bkp")))
            End If
            If (Not (ds.Tables("p75b")) Is Nothing) Then
                MyBase.Tables.Add(New p75bDataTable(ds.Tables("p75b")))
            End If
            If (Not (ds.Tables("p1301")) Is Nothing) Then
                MyBase.Tables.Add(New p1301DataTable(ds.Tables("p1301")))
            End If
            If (Not (ds.Tables("p214d")) Is Nothing) Then
                MyBase.Tables.Add(New p214dDataTable(ds.Tables("p214d")))
            End If
            If (Not (ds.Tables("p169")) Is Nothing) Then
                MyBase.Tables.Add(New p169DataTable(ds.Tables("p169")))
            End If
            If (Not (ds.Tables("p170")) Is Nothing) Then
                MyBase.Tables.Add(New p170DataTable(ds.Tables("p170")))
            End If
            If (Not (ds.Tables("p175")) Is Nothing) Then
                MyBase.Tables.Add(New p175DataTable(ds.Tables("p175")))
            End If
            If (Not (ds.Tables("p175b")) Is Nothing) Then
                MyBase.Tables.Add(New p175bDataTable(ds.Tables("p175b")))
            End If
            If (Not (ds.Tables("p180")) Is Nothing) Then
                MyBase.Tables.Add(New p180DataTable(ds.Tables("p180")))
            End If
            If (Not (ds.Tables("p185")) Is Nothing) Then
                MyBase.Tables.Add(New p185DataTable(ds.Tables("p185")))
            End If
            If (Not (ds.Tables("p175c")) Is Nothing) Then
                MyBase.Tables.Add(New p175cDataTable(ds.Tables("p175c")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablep39 = CType(MyBase.Tables("p39"),p39DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep39) Is Nothing) Then
                Me.tablep39.InitVars
            End If
        End If
        Me.tableRazonS = CType(MyBase.Tables("RazonS"),RazonSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRazonS) Is Nothing) Then
                Me.tableRazonS.InitVars
            End If
        End If
        Me.tablep54 = CType(MyBase.Tables("p54"),p54DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep54) Is Nothing) Then
                Me.tablep54.InitVars
            End If
        End If
        Me.tablep55 = CType(MyBase.Tables("p55"),p55DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep55) Is Nothing) Then
                Me.tablep55.InitVars
            End If
        End If
        Me.tablep56 = CType(MyBase.Tables("p56"),p56DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep56) Is Nothing) Then
                Me.tablep56.InitVars
            End If
        End If
        Me.tablep0 = CType(MyBase.Tables("p0"),p0DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep0) Is Nothing) Then
                Me.tablep0.InitVars
            End If
        End If
        Me.tablep61 = CType(MyBase.Tables("p61"),p61DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep61) Is Nothing) Then
                Me.tablep61.InitVars
            End If
        End If
        Me.tablep63 = CType(MyBase.Tables("p63"),p63DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep63) Is Nothing) Then
                Me.tablep63.InitVars
            End If
        End If
        Me.tablep6465 = CType(MyBase.Tables("p6465"),p6465DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep6465) Is Nothing) Then
                Me.tablep6465.InitVars
            End If
        End If
        Me.tablep66 = CType(MyBase.Tables("p66"),p66DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep66) Is Nothing) Then
                Me.tablep66.InitVars
            End If
        End If
        Me.tablep69 = CType(MyBase.Tables("p69"),p69DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep69) Is Nothing) Then
                Me.tablep69.InitVars
            End If
        End If
        Me.tablep71 = CType(MyBase.Tables("p71"),p71DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep71) Is Nothing) Then
                Me.tablep71.InitVars
            End If
        End If
        Me.tablep73 = CType(MyBase.Tables("p73"),p73DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep73) Is Nothing) Then
                Me.tablep73.InitVars
            End If
        End If
        Me.tablep75 = CType(MyBase.Tables("p75"),p75DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep75) Is Nothing) Then
                Me.tablep75.InitVars
            End If
        End If
        Me.tablep76 = CType(MyBase.Tables("p76"),p76DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep76) Is Nothing) Then
                Me.tablep76.InitVars
            End If
        End If
        Me.tablep78 = CType(MyBase.Tables("p78"),p78DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep78) Is Nothing) Then
                Me.tablep78.InitVars
            End If
        End If
        Me.tablep83 = CType(MyBase.Tables("p83"),p83DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep83) Is Nothing) Then
                Me.tablep83.InitVars
            End If
        End If
        Me.tablep85 = CType(MyBase.Tables("p85"),p85DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep85) Is Nothing) Then
                Me.tablep85.InitVars
            End If
        End If
        Me.tablep87 = CType(MyBase.Tables("p87"),p87DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep87) Is Nothing) Then
                Me.tablep87.InitVars
            End If
        End If
        Me.tablep88 = CType(MyBase.Tables("p88"),p88DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep88) Is Nothing) Then
                Me.tablep88.InitVars
            End If
        End If
        Me.tableP91 = CType(MyBase.Tables("P91"),P91DataTable)
        If (initTable = true) Then
            If (Not (Me.tableP91) Is Nothing) Then
                Me.tableP91.InitVars
            End If
        End If
        Me.tablep94 = CType(MyBase.Tables("p94"),p94DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep94) Is Nothing) Then
                Me.tablep94.InitVars
            End If
        End If
        Me.tablep112 = CType(MyBase.Tables("p112"),p112DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep112) Is Nothing) Then
                Me.tablep112.InitVars
            End If
        End If
        Me.tablep127 = CType(MyBase.Tables("p127"),p127DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep127) Is Nothing) Then
                Me.tablep127.InitVars
            End If
        End If
        Me.tablep130 = CType(MyBase.Tables("p130"),p130DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep130) Is Nothing) Then
                Me.tablep130.InitVars
            End If
        End If
        Me.tablep131 = CType(MyBase.Tables("p131"),p131DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep131) Is Nothing) Then
                Me.tablep131.InitVars
            End If
        End If
        Me.tablep139 = CType(MyBase.Tables("p139"),p139DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep139) Is Nothing) Then
                Me.tablep139.InitVars
            End If
        End If
        Me.tablep151 = CType(MyBase.Tables("p151"),p151DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep151) Is Nothing) Then
                Me.tablep151.InitVars
            End If
        End If
        Me.tablep190 = CType(MyBase.Tables("p190"),p190DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep190) Is Nothing) Then
                Me.tablep190.InitVars
            End If
        End If
        Me.tablep195 = CType(MyBase.Tables("p195"),p195DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep195) Is Nothing) Then
                Me.tablep195.InitVars
            End If
        End If
        Me.tablep200 = CType(MyBase.Tables("p200"),p200DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep200) Is Nothing) Then
                Me.tablep200.InitVars
            End If
        End If
        Me.tablep207 = CType(MyBase.Tables("p207"),p207DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep207) Is Nothing) Then
                Me.tablep207.InitVars
            End If
        End If
        Me.tablep214 = CType(MyBase.Tables("p214"),p214DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep214) Is Nothing) Then
                Me.tablep214.InitVars
            End If
        End If
        Me.tablep139bkp = CType(MyBase.Tables("p139bkp"),p139bkpDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep139bkp) Is Nothing) Then
                Me.tablep139bkp.InitVars
            End If
        End If
        Me.tablep75b = CType(MyBase.Tables("p75b"),p75bDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep75b) Is Nothing) Then
                Me.tablep75b.InitVars
            End If
        End If
        Me.tablep1301 = CType(MyBase.Tables("p1301"),p1301DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep1301) Is Nothing) Then
                Me.tablep1301.InitVars
            End If
        End If
        Me.tablep214d = CType(MyBase.Tables("p214d"),p214dDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep214d) Is Nothing) Then
                Me.tablep214d.InitVars
            End If
        End If
        Me.tablep169 = CType(MyBase.Tables("p169"),p169DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep169) Is Nothing) Then
                Me.tablep169.InitVars
            End If
        End If
        Me.tablep170 = CType(MyBase.Tables("p170"),p170DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep170) Is Nothing) Then
                Me.tablep170.InitVars
            End If
        End If
        Me.tablep175 = CType(MyBase.Tables("p175"),p175DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175) Is Nothing) Then
                Me.tablep175.InitVars
            End If
        End If
        Me.tablep175b = CType(MyBase.Tables("p175b"),p175bDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175b) Is Nothing) Then
                Me.tablep175b.InitVars
            End If
        End If
        Me.tablep180 = CType(MyBase.Tables("p180"),p180DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep180) Is Nothing) Then
                Me.tablep180.InitVars
            End If
        End If
        Me.tablep185 = CType(MyBase.Tables("p185"),p185DataTable)
        If (initTable = true) Then
            If (Not (Me.tablep185) Is Nothing) Then
                Me.tablep185.InitVars
            End If
        End If
        Me.tablep175c = CType(MyBase.Tables("p175c"),p175cDataTable)
        If (initTable = true) Then
            If (Not (Me.tablep175c) Is Nothing) Then
                Me.tablep175c.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "priroLorDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/priroLorDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablep39 = New p39DataTable()
        MyBase.Tables.Add(Me.tablep39)
        Me.tableRazonS = New RazonSDataTable()
        MyBase.Tables.Add(Me.tableRazonS)
        Me.tablep54 = New p54DataTable()
        MyBase.Tables.Add(Me.tablep54)
        Me.tablep55 = New p55DataTable()
        MyBase.Tables.Add(Me.tablep55)
        Me.tablep56 = New p56DataTable()
        MyBase.Tables.Add(Me.tablep56)
        Me.tablep0 = New p0DataTable()
        MyBase.Tables.Add(Me.tablep0)
        Me.tablep61 = New p61DataTable()
        MyBase.Tables.Add(Me.tablep61)
        Me.tablep63 = New p63DataTable()
        MyBase.Tables.Add(Me.tablep63)
        Me.tablep6465 = New p6465DataTable()
        MyBase.Tables.Add(Me.tablep6465)
        Me.tablep66 = New p66DataTable()
        MyBase.Tables.Add(Me.tablep66)
        Me.tablep69 = New p69DataTable()
        MyBase.Tables.Add(Me.tablep69)
        Me.tablep71 = New p71DataTable()
        MyBase.Tables.Add(Me.tablep71)
        Me.tablep73 = New p73DataTable()
        MyBase.Tables.Add(Me.tablep73)
        Me.tablep75 = New p75DataTable()
        MyBase.Tables.Add(Me.tablep75)
        Me.tablep76 = New p76DataTable()
        MyBase.Tables.Add(Me.tablep76)
        Me.tablep78 = New p78DataTable()
        MyBase.Tables.Add(Me.tablep78)
        Me.tablep83 = New p83DataTable()
        MyBase.Tables.Add(Me.tablep83)
        Me.tablep85 = New p85DataTable()
        MyBase.Tables.Add(Me.tablep85)
        Me.tablep87 = New p87DataTable()
        MyBase.Tables.Add(Me.tablep87)
        Me.tablep88 = New p88DataTable()
        MyBase.Tables.Add(Me.tablep88)
        Me.tableP91 = New P91DataTable()
        MyBase.Tables.Add(Me.tableP91)
        Me.tablep94 = New p94DataTable()
        MyBase.Tables.Add(Me.tablep94)
        Me.tablep112 = New p112DataTable()
        MyBase.Tables.Add(Me.tablep112)
        Me.tablep127 = New p127DataTable()
        MyBase.Tables.Add(Me.tablep127)
        Me.tablep130 = New p130DataTable()
        MyBase.Tables.Add(Me.tablep130)
        Me.tablep131 = New p131DataTable()
        MyBase.Tables.Add(Me.tablep131)
        Me.tablep139 = New p139DataTable()
        MyBase.Tables.Add(Me.tablep139)
        Me.tablep151 = New p151DataTable()
        MyBase.Tables.Add(Me.tablep151)
        Me.tablep190 = New p190DataTable()
        MyBase.Tables.Add(Me.tablep190)
        Me.tablep195 = New p195DataTable()
        MyBase.Tables.Add(Me.tablep195)
        Me.tablep200 = New p200DataTable()
        MyBase.Tables.Add(Me.tablep200)
        Me.tablep207 = New p207DataTable()
        MyBase.Tables.Add(Me.tablep207)
        Me.tablep214 = New p214DataTable()
        MyBase.Tables.Add(Me.tablep214)
        Me.tablep139bkp = New p139bkpDataTable()
        MyBase.Tables.Add(Me.tablep139bkp)
        Me.tablep75b = New p75bDataTable()
        MyBase.Tables.Add(Me.tablep75b)
        Me.tablep1301 = New p1301DataTable()
        MyBase.Tables.Add(Me.tablep1301)
        Me.tablep214d = New p214dDataTable()
        MyBase.Tables.Add(Me.tablep214d)
        Me.tablep169 = New p169DataTable()
        MyBase.Tables.Add(Me.tablep169)
        Me.tablep170 = New p170DataTable()
        MyBase.Tables.Add(Me.tablep170)
        Me.tablep175 = New p175DataTable()
        MyBase.Tables.Add(Me.tablep175)
        Me.tablep175b = New p175bDataTable()
        MyBase.Tables.Add(Me.tablep175b)
        Me.tablep180 = New p180DataTable()
        MyBase.Tables.Add(Me.tablep180)
        Me.tablep185 = New p185DataTable()
        MyBase.Tables.Add(Me.tablep185)
        Me.tablep175c = New p175cDataTable()
        MyBase.Tables.Add(Me.tablep175c)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep39() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializeRazonS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep54() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep55() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep56() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep0() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep61() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep63() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep6465() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep66() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep69() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep71() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep73() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep75() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep76() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep78() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep83() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep85() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
    Private Function ShouldSerializep87() As Boolean
        Return false
    End Function
    
    Partial Public Class p39DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p39"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class RazonSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RazonS"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p54DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p54"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p55DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p55"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p56DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p56"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p0DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p0"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p61DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p61"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p63DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p63"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p6465DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p6465"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p66DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p66"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p69DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p69"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p71DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p71"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p73DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p73"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p75DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p75"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p76DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p76"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p78DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p78"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p83DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p83"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p85DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p85"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p87DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p87"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p88DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p88"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class P91DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "P91"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p94DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p94"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p112DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p112"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p127DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p127"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p130DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p130"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p131DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p131"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p139DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p139"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p151DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p151"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p190DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p190"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p195DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p195"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p200DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p200"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p207DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p207"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p214DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p214"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p139bkpDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p139bkp"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p75bDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p75b"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p1301DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p1301"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p214dDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p214d"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p169DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p169"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p170DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p170"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p175DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p175bDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175b"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p180DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p180"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p185DataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p185"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
    
    Partial Public Class p175cDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New
            Me.TableName = "p175c"
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Namespace = table.Namespace
        End Sub
        
        Friend Sub InitVars()
        End Sub
    End Class
End Class
