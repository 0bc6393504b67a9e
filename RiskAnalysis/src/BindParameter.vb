''' <summary>
''' Collects named parameter values for database calls. Each BindData holds a key and a string
''' value, plus a direction, database type and length used for stored procedures. BindParameter
''' keeps these objects in a keyed collection in the order they were added. Callers fill it with
''' SetBindParameter, and DBAccess then walks it with MoveFirst, IsNext and NextData, which share
''' one 1-based cursor, so MoveFirst must come before each walk. DbCallProcedure writes output
''' values back into the same BindData objects, so callers read them afterwards through the default
''' Value property by key.
''' </summary>
Public Class BindData
    Public _key As String
    Public _data As String
    Public _direction As System.Data.ParameterDirection
    Public _dbType As System.Data.DbType
    Public _length As Integer

    Public Property Key() As String
        Get
            Return _key
        End Get
        Set(ByVal Value As String)
            _key = Value
        End Set
    End Property
    Public Property Data() As String
        Get
            Return _data
        End Get
        Set(ByVal Value As String)
            _data = Value
        End Set
    End Property
    Public Property Direction() As System.Data.ParameterDirection
        Get
            Return _direction
        End Get
        Set(ByVal Value As System.Data.ParameterDirection)
            _direction = Value
        End Set
    End Property
    Public Property DbType() As System.Data.DbType
        Get
            Return _dbType
        End Get
        Set(ByVal Value As System.Data.DbType)
            _dbType = Value
        End Set
    End Property
    Public Property Length() As Integer
        Get
            Return _length
        End Get
        Set(ByVal Value As Integer)
            _length = Value
        End Set
    End Property
End Class
Public Class BindParameter
    Private _bindDatas As New Collection
    Private _indexCount As Integer = 1
    Public Sub SetBindParameter(ByVal vstrKey As String, ByVal vstrData As String)
        ' Direction, DbType and Length stay at their zero defaults, which is enough for the bound
        ' DbSelect because it reads only Key and Data.
        Dim clsBindData As New BindData
        clsBindData.Key = vstrKey
        clsBindData.Data = vstrData

        ' Key doubles as the collection key, so adding the same key twice throws, and key lookups
        ' ignore case.
        _bindDatas.Add(clsBindData, clsBindData.Key)

    End Sub

    ''' <summary>
    ''' DB接続で使う変数を格納する
    ''' </summary>
    ''' <param name="vstrKey">DataBase用変数</param>
    ''' <param name="vstrData">変数に対応する値</param>
    ''' <param name="venmDirection">パラメータの種類</param>
    ''' <param name="venmDbType">パラメータに対応するDB型</param>
    ''' <param name="vintLength">値の長さ</param>
    ''' <remarks>主にストアドプロシージャ以外の呼び出し時に使用する</remarks>
    Public Sub SetBindParameter(ByVal vstrKey As String, _
                                ByVal vstrData As String, _
                                ByVal venmDirection As System.Data.ParameterDirection, _
                                ByVal venmDbType As System.Data.DbType, _
                                ByVal vintLength As Integer)

        Dim clsBindData As New BindData
        clsBindData.Key = vstrKey
        clsBindData.Data = vstrData
        clsBindData.Direction = venmDirection
        clsBindData.DbType = venmDbType
        clsBindData.Length = vintLength

        _bindDatas.Add(clsBindData, clsBindData.Key)


    End Sub
    Public Sub MoveFirst()
        _indexCount = 1

    End Sub
    Public Function IsNext() As Boolean
        ' The cursor matches Collection's 1-based indexing: with three items NextData returns
        ' items 1, 2 and 3, then IsNext sees 4 > 3 and returns False.
        If _indexCount > _bindDatas.Count Then
            Return False
        End If
        Return True
    End Function
    Public Function NextData() As BindData
        Dim clsBindData As BindData = CType(_bindDatas.Item(_indexCount), BindData)
        _indexCount += 1
        Return clsBindData
    End Function
    Default Public Property Value(ByVal vstrKey As String) As String
        Get
            ' An unknown key throws here rather than returning Nothing. The setter changes the
            ' stored object, so the next walk sends the new value.
            Dim clsBindData As BindData = CType(_bindDatas.Item(vstrKey), BindData)
            Return clsBindData.Data
        End Get
        Set(ByVal Value As String)
            Dim clsBindData As BindData = CType(_bindDatas.Item(vstrKey), BindData)
            clsBindData.Data = Value
        End Set
    End Property

    Public Sub ClearBindParameter()
        Dim obj As BindData
        ' Each pass removes the current first item, and the cursor is then reset to 1 so the next
        ' walk starts at the front.
        For Each obj In _bindDatas
            _bindDatas.Remove(1)
        Next obj
        _indexCount = 1
    End Sub
End Class
