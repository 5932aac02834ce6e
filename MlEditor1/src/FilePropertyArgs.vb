' Holds the details of one file for display in a PropertyGrid. Its public underscore fields are
' filled from outside (Dock_02.ReadFileProp sets them from a FileInfo). Read-only properties
' expose those fields under the categories, descriptions and ReadOnly attributes the grid shows.
' FilePath and the hidden, writable Path both use _FullPath, so setting Path is the only property
' that changes what FilePath displays.
Imports System.ComponentModel
Imports System.IO

''' <summary>
''' The grid selects FilePath first when this object is shown.
''' </summary>
<DefaultProperty("FilePath")> _
Public Class FilePropertyArgs
    ''' <summary>
    ''' Shared store for FilePath and Path; it stays Nothing until a path is given to the
    ''' constructor or to Path.
    ''' </summary>
    Public _FullPath As String
    <Browsable(False)> _
    Public FileName As String
    Public _Extension As String
    Public _FileCreationTime As DateTime
    Public _LastWriteTime As DateTime
    Public _LastAccessTime As DateTime
    Public _FileReadOnly As Boolean
    Public _HiddenFile As Boolean
    Public _SystemFile As Boolean
    Public _Archived As Boolean
    Public _Device As Boolean
    Public _Temporary As Boolean
    Public _Compressed As Boolean
    Public _Encrypted As Boolean

    ''' <summary>
    ''' With no argument _FullPath stays Nothing, and every other field keeps its default (False,
    ''' DateTime.MinValue, Nothing) until it is set from outside.
    ''' </summary>
    Public Sub New(Optional ByVal fPath As String = Nothing)
        Me.Path = fPath
    End Sub

    ''' <summary>
    ''' Declared without As, so the grid sees this property, and the others declared the same way,
    ''' as Object holding a String or Boolean at run time.
    ''' </summary>
    <Description("このファイルの存在するディスク上の場所です。")> _
    <Category("全般")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property FilePath()
        Get
            Return _FullPath
        End Get
    End Property
    <Description("ファイルの種類です。")> _
    <Category("全般")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property Extension()
        Get
            Return _Extension
        End Get
    End Property
    ''' <summary>
    ''' The timestamp values are copied into the fields rather than read live from disk, so they
    ''' show the file as it was at the last fill.
    ''' </summary>
    <Category("タイムスタンプ")> _
    <Description("ファイルの作成日時です。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property CreationTime() As DateTime
        Get
            Return _FileCreationTime
        End Get
    End Property
    <Category("タイムスタンプ")> _
    <Description("ファイルの更新日時です。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property LastWriteTime() As DateTime
        Get
            Return _LastWriteTime
        End Get
    End Property
    <Category("タイムスタンプ")> _
    <Description("ファイルの最終アクセス日時です。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property LastAccesTime() As DateTime
        Get
            Return _LastAccessTime
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルは読み取り専用です。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property ReadOnlyFile()
        Get
            Return _FileReadOnly
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルは隠しファイルです。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property HiddenFile()
        Get
            Return _HiddenFile
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルはシステム ファイルです。またはシステムが排他的に利用することを示しています。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property SystemFile()
        Get
            Return _SystemFile
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルにはアーカイブが設定されています。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property ArchiveFile()
        Get
            Return _Archived
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルは他のプロセスによって今後利用するために予約されています。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property Device()
        Get
            Return _Device
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルは一時ファイルです。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property TemporaryFile()
        Get
            Return _Temporary
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルには圧縮属性が設定されています。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property CompressedFile()
        Get
            Return _Compressed
        End Get
    End Property
    <Category("属性")> _
    <Description("この値が""True""であるとき、このファイルは暗号化されています。")> _
    <[ReadOnly](True)> _
    Public ReadOnly Property Encrypted()
        Get
            Return _Encrypted
        End Get
    End Property
    ''' <summary>
    ''' Hidden from the grid; FilePath shows the same value read-only.
    ''' </summary>
    <Browsable(False)> _
    Public Property Path() As String
        Get
            Return _FullPath
        End Get
        Set(ByVal value As String)
            _FullPath = value
        End Set
    End Property
End Class
