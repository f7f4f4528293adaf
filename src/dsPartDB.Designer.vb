'------------------------------------------------------------------------------
' dsPartDB: the typed DataSet of the database PartDB, with the table adapters
' that fill its tables from PartDB and write their changes back.
' Its schema, dsPartDB.xsd, is embedded in the program and read when the DataSet
' is made, so each table has its columns and primary key from the start.
'------------------------------------------------------------------------------

Partial Public Class dsPartDB
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Using schema As Global.System.IO.Stream = GetType(dsPartDB).Assembly.GetManifestResourceStream("FenreVik.dsPartDB.xsd")
            Me.ReadXmlSchema(schema)
        End Using
    End Sub

    Public ReadOnly Property BanpaDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("BanpaDB")
        End Get
    End Property

    Public ReadOnly Property BampaTantaiDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("BampaTantaiDB")
        End Get
    End Property

    Public ReadOnly Property BampaJyoukenDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("BampaJyoukenDB")
        End Get
    End Property

    Public ReadOnly Property BampaBetuchyousyoku() As Global.System.Data.DataTable
        Get
            Return Me.Tables("BampaBetuchyousyoku")
        End Get
    End Property

    Public ReadOnly Property BoothDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("BoothDB")
        End Get
    End Property

    Public ReadOnly Property WaxDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("WaxDB")
        End Get
    End Property

    Public ReadOnly Property SeelingDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("SeelingDB")
        End Get
    End Property

    Public ReadOnly Property Sutoraip() As Global.System.Data.DataTable
        Get
            Return Me.Tables("Sutoraip")
        End Get
    End Property

    Public ReadOnly Property SasyuDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("SasyuDB")
        End Get
    End Property

    Public ReadOnly Property M_2Tone() As Global.System.Data.DataTable
        Get
            Return Me.Tables("M_2Tone")
        End Get
    End Property

    Public ReadOnly Property PZairyohi() As Global.System.Data.DataTable
        Get
            Return Me.Tables("PZairyohi")
        End Get
    End Property

    Public ReadOnly Property Zairyo_warimasi() As Global.System.Data.DataTable
        Get
            Return Me.Tables("Zairyo_warimasi")
        End Get
    End Property

    Public ReadOnly Property SoridTone() As Global.System.Data.DataTable
        Get
            Return Me.Tables("SoridTone")
        End Get
    End Property

    Public ReadOnly Property TeiInpeiDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("TeiInpeiDB")
        End Get
    End Property

    Public ReadOnly Property M_KihonSisu() As Global.System.Data.DataTable
        Get
            Return Me.Tables("M_KihonSisu")
        End Get
    End Property

    Public ReadOnly Property NaibanPaintDB() As Global.System.Data.DataTable
        Get
            Return Me.Tables("NaibanPaintDB")
        End Get
    End Property
End Class

Namespace dsPartDBTableAdapters

    ''' <summary>
    ''' The shared part of the table adapters: reads one table of PartDB and writes the
    ''' changed rows back with the INSERT, UPDATE and DELETE that MySqlCommandBuilder
    ''' makes on the table's key.
    ''' </summary>
    Public MustInherit Class PartDBTableAdapter

        Private ReadOnly adapter As Global.MySqlConnector.MySqlDataAdapter

        Public Property ClearBeforeFill() As Boolean = True

        Protected Sub New(ByVal tableName As String)
            Dim connection As New Global.MySqlConnector.MySqlConnection(
                Global.System.Configuration.ConfigurationManager.ConnectionStrings("PartDBConnectionString").ConnectionString)
            adapter = New Global.MySqlConnector.MySqlDataAdapter("SELECT * FROM `" & tableName & "`", connection)
            Dim builder As New Global.MySqlConnector.MySqlCommandBuilder(adapter)
            builder.ConflictOption = Global.System.Data.ConflictOption.OverwriteChanges
        End Sub

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return adapter.Fill(dataTable)
        End Function

        ''' <summary>
        ''' Writes the added, changed and deleted rows and returns their count. A row that
        ''' PartDB no longer holds raises DBConcurrencyException.
        ''' </summary>
        Public Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return adapter.Update(dataTable)
        End Function
    End Class

    Public Class BanpaDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("BanpaDB")
        End Sub
    End Class

    Public Class BampaTantaiDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("BampaTantaiDB")
        End Sub
    End Class

    Public Class BampaJyoukenDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("BampaJyoukenDB")
        End Sub
    End Class

    Public Class BampaBetuchyousyokuTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("BampaBetuchyousyoku")
        End Sub
    End Class

    Public Class BoothDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("BoothDB")
        End Sub
    End Class

    Public Class WaxDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("WaxDB")
        End Sub
    End Class

    Public Class SeelingDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("SeelingDB")
        End Sub
    End Class

    Public Class SutoraipTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("Sutoraip")
        End Sub
    End Class

    Public Class SasyuDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("SasyuDB")
        End Sub
    End Class

    Public Class M_2ToneTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("M_2Tone")
        End Sub
    End Class

    Public Class PZairyohiTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("PZairyohi")
        End Sub
    End Class

    Public Class Zairyo_warimasiTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("Zairyo_warimasi")
        End Sub
    End Class

    Public Class SoridToneTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("SoridTone")
        End Sub
    End Class

    Public Class TeiInpeiDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("TeiInpeiDB")
        End Sub
    End Class

    Public Class M_KihonSisuTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("M_KihonSisu")
        End Sub
    End Class

    Public Class NaibanPaintDBTableAdapter
        Inherits PartDBTableAdapter
        Public Sub New()
            MyBase.New("NaibanPaintDB")
        End Sub
    End Class

    ''' <summary>
    ''' Holds what the form designer sets. The form saves through each table's own adapter.
    ''' </summary>
    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property BackupDataSetBeforeUpdate() As Boolean
        Public Property UpdateOrder() As UpdateOrderOption
        Public Property BampaBetuchyousyokuTableAdapter() As BampaBetuchyousyokuTableAdapter
        Public Property BampaJyoukenDBTableAdapter() As BampaJyoukenDBTableAdapter
        Public Property BampaTantaiDBTableAdapter() As BampaTantaiDBTableAdapter
        Public Property BanpaDBTableAdapter() As BanpaDBTableAdapter
        Public Property BoothDBTableAdapter() As BoothDBTableAdapter
        Public Property KoukinoDBTableAdapter() As PartDBTableAdapter
        Public Property M_2ToneTableAdapter() As M_2ToneTableAdapter
        Public Property M_BankinSisuTableAdapter() As PartDBTableAdapter
        Public Property M_KihonSisuTableAdapter() As M_KihonSisuTableAdapter
        Public Property M_SyasyuTableAdapter() As PartDBTableAdapter
        Public Property M_ToryoTableAdapter() As PartDBTableAdapter
        Public Property NaibanPaintDBTableAdapter() As NaibanPaintDBTableAdapter
        Public Property PaintDBTableAdapter() As PartDBTableAdapter
        Public Property PPKubunTableAdapter() As PartDBTableAdapter
        Public Property PPSizTableAdapter() As PartDBTableAdapter
        Public Property PZairyohiTableAdapter() As PZairyohiTableAdapter
        Public Property SasyuDBTableAdapter() As SasyuDBTableAdapter
        Public Property SeelingDBTableAdapter() As SeelingDBTableAdapter
        Public Property SoridToneTableAdapter() As SoridToneTableAdapter
        Public Property SutoraipTableAdapter() As SutoraipTableAdapter
        Public Property TeiInpeiDBTableAdapter() As TeiInpeiDBTableAdapter
        Public Property TKubunDBTableAdapter() As PartDBTableAdapter
        Public Property WaxDBTableAdapter() As WaxDBTableAdapter
        Public Property Zairyo_warimasiTableAdapter() As Zairyo_warimasiTableAdapter
    End Class

End Namespace
