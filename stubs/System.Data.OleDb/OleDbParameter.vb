' Stand-in for the OleDb/Access provider's parameters: each holds its value for the command's
' "?" markers, or its source column for DbDataAdapter.Update; SQLite takes the value's own type.

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        ''' <summary>
        ''' DbType, Size and IsNullable are only stored and never passed on. The OleDb provider uses
        ''' the type and size when it sends the value.
        ''' </summary>
        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = String.Empty
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = String.Empty
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        ''' <summary>
        ''' ResetDbType does nothing here. In the OleDb provider it clears a DbType set earlier, so
        ''' the type is inferred from Value again.
        ''' </summary>
        Public Overrides Sub ResetDbType()
        End Sub

    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly m_Items As New List(Of OleDbParameter)

        ''' <summary>
        ''' No check is made that the parameter already belongs to another command's collection. The
        ''' OleDb provider's collection refuses one that does.
        ''' </summary>
        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            m_Items.Add(parameter)
            Return parameter
        End Function

        Default Public Shadows Property Item(ByVal index As Integer) As OleDbParameter
            Get
                Return m_Items(index)
            End Get
            Set(ByVal value As OleDbParameter)
                m_Items(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return m_Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(m_Items, ICollection).SyncRoot
            End Get
        End Property

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            m_Items.Add(CType(value, OleDbParameter))
            Return m_Items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            m_Items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(m_Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return m_Items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return m_Items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return m_Items.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            m_Items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            m_Items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            m_Items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            m_Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return m_Items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return m_Items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            m_Items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            m_Items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

    End Class

End Namespace
