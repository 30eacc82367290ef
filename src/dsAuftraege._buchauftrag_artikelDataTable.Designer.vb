Option Explicit On
Option Infer Off
Option Strict Off

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema
Imports System.Xml.Serialization


Partial Public Class dsAuftraege
    Inherits DataSet
    
    Partial Public Class _buchauftrag_artikelDataTable
        Inherits TypedTableBase(Of _buchauftrag_artikelRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StkColumn() As DataColumn
            Get
                Return Me.columnStk
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PreisATS_BruttoColumn() As DataColumn
            Get
                Return Me.columnPreisATS_Brutto
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ArtikelIdentifikationColumn() As DataColumn
            Get
                Return Me.columnArtikelIdentifikation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EKPreisColumn() As DataColumn
            Get
                Return Me.columnEKPreis
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BezeichnungColumn() As DataColumn
            Get
                Return Me.columnBezeichnung
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LieferantNRColumn() As DataColumn
            Get
                Return Me.columnLieferantNR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PositionStatusColumn() As DataColumn
            Get
                Return Me.columnPositionStatus
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReferenzColumn() As DataColumn
            Get
                Return Me.columnReferenz
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PackungColumn() As DataColumn
            Get
                Return Me.columnPackung
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HerkunftColumn() As DataColumn
            Get
                Return Me.columnHerkunft
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IncotermColumn() As DataColumn
            Get
                Return Me.columnIncoterm
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpezifikationColumn() As DataColumn
            Get
                Return Me.columnSpezifikation
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZeitpunktColumn() As DataColumn
            Get
                Return Me.columnZeitpunkt
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts rows in Rows, so added and modified rows, as well as rows marked deleted
                ' but not yet accepted, all count.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As _buchauftrag_artikelRow
            Get
                ' An index outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),_buchauftrag_artikelRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _buchauftrag_artikelRowChanging As _buchauftrag_artikelRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _buchauftrag_artikelRowChanged As _buchauftrag_artikelRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _buchauftrag_artikelRowDeleting As _buchauftrag_artikelRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _buchauftrag_artikelRowDeleted As _buchauftrag_artikelRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_buchauftrag_artikelRow(ByVal row As _buchauftrag_artikelRow)
            ' The row must come from this table's NewRow and must not be attached yet. A row from
            ' another table, or one already added, makes Rows.Add throw.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_buchauftrag_artikelRow( _
                    ByVal _parentbuchauftragRowBybuchauftrag_artikel_ibfk_1 As buchauftragRow,  _
                    ByVal ArtNr As Integer,  _
                    ByVal PreisATS As Decimal,  _
                    ByVal PreisEuro As Decimal,  _
                    ByVal Stk As Decimal,  _
                    ByVal PreisATS_Brutto As Decimal,  _
                    ByVal ArtikelIdentifikation As String,  _
                    ByVal EKPreis As Decimal,  _
                    ByVal Bezeichnung As String,  _
                    ByVal LieferantNR As Integer,  _
                    ByVal PositionStatus As String,  _
                    ByVal Referenz As String,  _
                    ByVal Packung As String,  _
                    ByVal Herkunft As String,  _
                    ByVal Incoterm As String,  _
                    ByVal Spezifikation As String,  _
                    ByVal Zeitpunkt As Date) As _buchauftrag_artikelRow
            Dim row_buchauftrag_artikelRow As _buchauftrag_artikelRow = CType(Me.NewRow,_buchauftrag_artikelRow)
            ' The array order must match the order in which InitClass adds the columns. The first
            ' Nothing lets the ID column draw its next auto-increment value. The second is the
            ' RechNr slot, which the parent row fills.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, ArtNr, PreisATS, PreisEuro, Stk, PreisATS_Brutto, ArtikelIdentifikation, EKPreis, Bezeichnung, LieferantNR, PositionStatus, Referenz, Packung, Herkunft, Incoterm, Spezifikation, Zeitpunkt}
            ' With no parent row, RechNr keeps its default of DBNull. Because RechNr disallows
            ' nulls, Rows.Add then throws and the row is not added.
            If (Not (_parentbuchauftragRowBybuchauftrag_artikel_ibfk_1) Is Nothing) Then
                ' The first column of the parent row becomes this row's RechNr. The two values are
                ' linked by position, not by name.
                columnValuesArray(1) = _parentbuchauftragRowBybuchauftrag_artikel_ibfk_1(0)
            End If
            row_buchauftrag_artikelRow.ItemArray = columnValuesArray
            ' The unique key on ID and RechNr is checked here. A duplicate pair throws and leaves
            ' the table unchanged.
            Me.Rows.Add(row_buchauftrag_artikelRow)
            Return row_buchauftrag_artikelRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDRechNr(ByVal ID As Integer, ByVal RechNr As Integer) As _buchauftrag_artikelRow
            ' Values are passed in key order, ID then RechNr. Returns Nothing when no row has that
            ' pair.
            Return CType(Me.Rows.Find(New Object() {ID, RechNr}),_buchauftrag_artikelRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As _buchauftrag_artikelDataTable = CType(MyBase.Clone,_buchauftrag_artikelDataTable)
            ' The base Clone copies the columns, but the typed column fields of the copy are still
            ' unset. InitVars binds them to the copy's own columns by name.
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New _buchauftrag_artikelDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Each field is looked up by column name. If a column is missing or renamed, its field
            ' stays Nothing and the matching ...Column property returns Nothing.
            Me.columnID = MyBase.Columns("ID")
            Me.columnRechNr = MyBase.Columns("RechNr")
            Me.columnArtNr = MyBase.Columns("ArtNr")
            Me.columnPreisATS = MyBase.Columns("PreisATS")
            Me.columnPreisEuro = MyBase.Columns("PreisEuro")
            Me.columnStk = MyBase.Columns("Stk")
            Me.columnPreisATS_Brutto = MyBase.Columns("PreisATS_Brutto")
            Me.columnArtikelIdentifikation = MyBase.Columns("ArtikelIdentifikation")
            Me.columnEKPreis = MyBase.Columns("EKPreis")
            Me.columnBezeichnung = MyBase.Columns("Bezeichnung")
            Me.columnLieferantNR = MyBase.Columns("LieferantNR")
            Me.columnPositionStatus = MyBase.Columns("PositionStatus")
            Me.columnReferenz = MyBase.Columns("Referenz")
            Me.columnPackung = MyBase.Columns("Packung")
            Me.columnHerkunft = MyBase.Columns("Herkunft")
            Me.columnIncoterm = MyBase.Columns("Incoterm")
            Me.columnSpezifikation = MyBase.Columns("Spezifikation")
            Me.columnZeitpunkt = MyBase.Columns("Zeitpunkt")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New DataColumn("ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRechNr = New DataColumn("RechNr", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechNr)
            Me.columnArtNr = New DataColumn("ArtNr", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtNr)
            Me.columnPreisATS = New DataColumn("PreisATS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreisATS)
            Me.columnPreisEuro = New DataColumn("PreisEuro", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreisEuro)
            Me.columnStk = New DataColumn("Stk", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStk)
            Me.columnPreisATS_Brutto = New DataColumn("PreisATS_Brutto", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreisATS_Brutto)
            Me.columnArtikelIdentifikation = New DataColumn("ArtikelIdentifikation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArtikelIdentifikation)
            Me.columnEKPreis = New DataColumn("EKPreis", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEKPreis)
            Me.columnBezeichnung = New DataColumn("Bezeichnung", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBezeichnung)
            Me.columnLieferantNR = New DataColumn("LieferantNR", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLieferantNR)
            Me.columnPositionStatus = New DataColumn("PositionStatus", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionStatus)
            Me.columnReferenz = New DataColumn("Referenz", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenz)
            Me.columnPackung = New DataColumn("Packung", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackung)
            Me.columnHerkunft = New DataColumn("Herkunft", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHerkunft)
            Me.columnIncoterm = New DataColumn("Incoterm", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIncoterm)
            Me.columnSpezifikation = New DataColumn("Spezifikation", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpezifikation)
            ' Zeitpunkt has no null rule here, so a row may be added without a time.
            Me.columnZeitpunkt = New DataColumn("Zeitpunkt", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZeitpunkt)
            ' The final true makes ID plus RechNr the table's primary key, in that column order.
            ' Find and FindByIDRechNr depend on this key.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID, Me.columnRechNr}, true))
            Me.columnID.AutoIncrement = true
            ' Locally added rows get IDs -1, -2, -3 and so on, which keeps them apart from the
            ' positive IDs of rows loaded from the database until the real key is written back.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            ' RechNr, ArtNr, PreisATS, Stk and Bezeichnung must hold a value before a row can be
            ' added. The other columns accept DBNull.
            Me.columnRechNr.AllowDBNull = false
            Me.columnArtNr.AllowDBNull = false
            Me.columnPreisATS.AllowDBNull = false
            Me.columnStk.AllowDBNull = false
            ' When a string longer than MaxLength is assigned to one of these columns, the
            ' assignment throws instead of truncating the text.
            Me.columnArtikelIdentifikation.MaxLength = 50
            Me.columnBezeichnung.AllowDBNull = false
            Me.columnBezeichnung.MaxLength = 255
            Me.columnPositionStatus.MaxLength = 50
            Me.columnReferenz.MaxLength = 50
            Me.columnPackung.MaxLength = 50
            Me.columnHerkunft.MaxLength = 45
            Me.columnIncoterm.MaxLength = 45
            Me.columnSpezifikation.MaxLength = 45
            ' The database table name contains a hyphen, which is not allowed in an identifier.
            ' These properties keep that name next to the underscored one used in code.
            Me.ExtendedProperties.Add("Generator_TableVarName", "_tablebuchauftrag_artikel")
            Me.ExtendedProperties.Add("Generator_UserTableName", "buchauftrag-artikel")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New_buchauftrag_artikelRow() As _buchauftrag_artikelRow
            ' The new row is detached. It carries its auto-increment ID but is not in Rows until
            ' it is added.
            Return CType(Me.NewRow,_buchauftrag_artikelRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New _buchauftrag_artikelRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(_buchauftrag_artikelRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the same row and
            ' action. The same order holds in the other three overrides.
            MyBase.OnRowChanged(e)
            ' Every row in this table is of the typed row class, so the cast cannot fail for rows
            ' raised by this table.
            RaiseEvent _buchauftrag_artikelRowChanged(Me, New _buchauftrag_artikelRowChangeEvent(CType(e.Row,_buchauftrag_artikelRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent _buchauftrag_artikelRowChanging(Me, New _buchauftrag_artikelRowChangeEvent(CType(e.Row,_buchauftrag_artikelRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent _buchauftrag_artikelRowDeleted(Me, New _buchauftrag_artikelRowChangeEvent(CType(e.Row,_buchauftrag_artikelRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent _buchauftrag_artikelRowDeleting(Me, New _buchauftrag_artikelRowChangeEvent(CType(e.Row,_buchauftrag_artikelRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove_buchauftrag_artikelRow(ByVal row As _buchauftrag_artikelRow)
            ' Rows.Remove detaches the row at once and keeps no deleted state. A database update
            ' will therefore not delete it; use the row's Delete for that.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A full data set is built only to read its namespace and its serializable schema.
            Dim ds As dsAuftraege = New dsAuftraege()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The first wildcard allows zero or more elements from the XML Schema namespace;
            ' Decimal.MaxValue expresses an unbounded maximum. The second wildcard requires at
            ' least one diffgram element.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes tie the exported type to this data set's namespace and to
            ' this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "_buchauftrag_artikelDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' The schema is added only when the set holds no schema for this namespace that is
            ' byte-for-byte the same. That way, repeated calls for several tables of the same data
            ' set do not add the schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,XmlSchema)
                        ' s2 is reused for every candidate schema, so it is emptied before each
                        ' write. Otherwise the old bytes would distort the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length cannot match, so the byte comparison runs
                        ' only when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte. Both streams have the
                            ' same length, so ReadByte never reaches the end of s2 before s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' The comparison ran to the end of s1 without a mismatch, so an
                            ' identical schema is already in the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ofadressenDataTable
        Inherits TypedTableBase(Of ofadressenRow)
        
        ''' <summary>
        ''' IDNR is the first column of the address table.
        ''' </summary>
        Private columnIDNR As DataColumn
        
        Private columnStatus As DataColumn
        
        Private columnBranche As DataColumn
        
        Private columnBriefanrede As DataColumn
        
        Private columnTitel As DataColumn
        
        Private columnAnrede As DataColumn
        
        Private columnName As DataColumn
        
        Private columnVorname As DataColumn
        
        Private columnName1 As DataColumn
        
        Private columnFirma As DataColumn
        
        Private columnAdresse As DataColumn
        
        Private columnLand As DataColumn
        
        Private columnPLZ As DataColumn
        
        Private columnOrt As DataColumn
        
        Private columnTel As DataColumn
        
        Private columnTel2 As DataColumn
        
        Private columnFax As DataColumn
        
        Private columnFax2 As DataColumn
        
        Private columnMobil As DataColumn
        
        Private columnEmail As DataColumn
        
        Private columnWeb As DataColumn
        
        Private columnExport As DataColumn
        
        Private columnAngelegtAn As DataColumn
        
        Private columnMAAusen As DataColumn
        
        Private columnMAInnen As DataColumn
        
        Private columnAbbuchung As DataColumn
        
        Private columnhasMenu As DataColumn
        
        Private columnPasswort As DataColumn
        
        Private columnnextIDNR As DataColumn
        
        Private columnmandant As DataColumn
        
        Private columnGeburtstag As DataColumn
        
        Private columnUID As DataColumn
        
        Private columnSkypeAdresse As DataColumn
        
        Private columnMessengerAdresse As DataColumn
        
        Private columnEUNummer As DataColumn
        
        Private columnEUNummer1 As DataColumn
        
        Private columnEUNummer2 As DataColumn
        
        Private columnBHReferenz As DataColumn
        
        Private columnUIDGeprueftAm As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ofadressen"
            ' BeginInit and EndInit bracket the column setup, so the columns, constraints and key
            ' are applied together when initialization ends.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the owning data set are copied, so the others keep
            ' following the data set. The source table must belong to a data set, since
            ' table.DataSet is read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied regardless. Columns are not copied by this
            ' constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows from the serialized data. InitVars
            ' then binds the typed column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDNRColumn() As DataColumn
            Get
                Return Me.columnIDNR
            End Get
        End Property
        
    End Class
    
End Class
