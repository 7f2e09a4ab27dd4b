Imports System.Runtime.Serialization

''' <summary>
''' 計算データファイル（DataSet を BinaryFormatter で保存したもの）の読込みで、DataSet とその保存に使われる型だけを通す
''' </summary>
''' <remarks>ほかの型はファイルが壊れているものとして SerializationException にする。</remarks>
Friend Class DataSetBinder
    Inherits SerializationBinder

    ''' <summary>
    ''' Only these four types can be bound, and the names are compared by full type name alone.
    ''' </summary>
    Private Shared ReadOnly m_types As Type() = {GetType(DataSet), GetType(SerializationFormat), GetType(SchemaSerializationMode), GetType(Version)}

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        For Each t As Type In m_types
            If t.FullName = typeName Then Return t
        Next
        ' Any other type name ends the load, with the type name as the message.
        Throw New SerializationException(typeName)
    End Function

End Class
