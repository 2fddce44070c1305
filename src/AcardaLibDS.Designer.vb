Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Friend Class AcardaLibDS
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class acardaFieldSourceDataTable
        Inherits Global.System.Data.TypedTableBase(Of acardaFieldSourceRow)
        
        Private columnfsrFieldID As Global.System.Data.DataColumn
        
        Private columnfsrFieldName As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "acardaFieldSource"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fsrFieldNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfsrFieldName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnfsrFieldID = New Global.System.Data.DataColumn("fsrFieldID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrFieldID)
            Me.columnfsrFieldName = New Global.System.Data.DataColumn("fsrFieldName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfsrFieldName)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnfsrFieldID}, true))
            Me.columnfsrFieldID.AllowDBNull = false
            Me.columnfsrFieldID.Unique = true
            Me.columnfsrFieldName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New acardaFieldSourceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(acardaFieldSourceRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class acardaFieldSourceRow
        Inherits Global.System.Data.DataRow
        
        Private tableacardaFieldSource As acardaFieldSourceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableacardaFieldSource = CType(Me.Table,acardaFieldSourceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fsrFieldName() As String
            Get
                Try 
                    Return CType(Me(Me.tableacardaFieldSource.fsrFieldNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fsrFieldName' in table 'acardaFieldSource' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableacardaFieldSource.fsrFieldNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsfsrFieldNameNull() As Boolean
            Return Me.IsNull(Me.tableacardaFieldSource.fsrFieldNameColumn)
        End Function
    End Class
End Class

' The table adapter of AcardaLibDS, on the connection the caller sets.
Namespace AcardaLibDSTableAdapters

    Friend Class acardaFieldSourceTableAdapter
        Inherits OleDbTableAdapter

        Friend Function FillByFieldID(ByVal dataTable As AcardaLibDS.acardaFieldSourceDataTable, ByVal fieldID As Integer) As Integer
            Return Fill(dataTable, "SELECT * FROM acardaFieldSource WHERE (fsrFieldID = ?)", fieldID)
        End Function

    End Class

End Namespace
