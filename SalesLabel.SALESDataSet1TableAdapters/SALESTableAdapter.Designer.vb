Option Strict Off
Option Explicit On


'''<summary>
'''Represents the connection and commands used to retrieve and save data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.ComponentModel.DataObjectAttribute(true),  _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
    ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class SALESTableAdapter
    Inherits Global.System.ComponentModel.Component
    
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
    
    Private _connection As Global.System.Data.SqlClient.SqlConnection
    
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
    
    Private _clearBeforeFill As Boolean
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.ClearBeforeFill = true
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter
            End If
            Return Me._adapter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection
            End If
            Return Me._connection
        End Get
        Set
            Me._connection = value
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection
            End If
            Return Me._commandCollection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set
            Me._clearBeforeFill = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "SALES"
        tableMapping.ColumnMappings.Add("受注番号", "受注番号")
        tableMapping.ColumnMappings.Add("会社名", "会社名")
        tableMapping.ColumnMappings.Add("部署名", "部署名")
        tableMapping.ColumnMappings.Add("名前", "名前")
        tableMapping.ColumnMappings.Add("フリガナ", "フリガナ")
        tableMapping.ColumnMappings.Add("郵便番号", "郵便番号")
        tableMapping.ColumnMappings.Add("都道府県", "都道府県")
        tableMapping.ColumnMappings.Add("住所", "住所")
        tableMapping.ColumnMappings.Add("電話番号", "電話番号")
        tableMapping.ColumnMappings.Add("FAX番号", "FAX番号")
        tableMapping.ColumnMappings.Add("MAIL", "MAIL")
        tableMapping.ColumnMappings.Add("受注日", "受注日")
        tableMapping.ColumnMappings.Add("小計", "小計")
        tableMapping.ColumnMappings.Add("代金引換手数料", "代金引換手数料")
        tableMapping.ColumnMappings.Add("送料オプション１", "送料オプション１")
        tableMapping.ColumnMappings.Add("送料オプション２", "送料オプション２")
        tableMapping.ColumnMappings.Add("送料", "送料")
        tableMapping.ColumnMappings.Add("オプション代", "オプション代")
        tableMapping.ColumnMappings.Add("ＮＰ請求書発行手数料", "ＮＰ請求書発行手数料")
        tableMapping.ColumnMappings.Add("合計金額", "合計金額")
        tableMapping.ColumnMappings.Add("支払方法", "支払方法")
        tableMapping.ColumnMappings.Add("送り主", "送り主")
        tableMapping.ColumnMappings.Add("送り主会社名", "送り主会社名")
        tableMapping.ColumnMappings.Add("送り主部署名", "送り主部署名")
        tableMapping.ColumnMappings.Add("送り主名前", "送り主名前")
        tableMapping.ColumnMappings.Add("送り主フリガナ", "送り主フリガナ")
        tableMapping.ColumnMappings.Add("送り主郵便番号", "送り主郵便番号")
        tableMapping.ColumnMappings.Add("送り主都道府県", "送り主都道府県")
        tableMapping.ColumnMappings.Add("送り主住所", "送り主住所")
        tableMapping.ColumnMappings.Add("送り主電話番号", "送り主電話番号")
        tableMapping.ColumnMappings.Add("送り主ＦＡＸ", "送り主ＦＡＸ")
        tableMapping.ColumnMappings.Add("お届け先", "お届け先")
        tableMapping.ColumnMappings.Add("お届け先会社名", "お届け先会社名")
        tableMapping.ColumnMappings.Add("お届け先部署名", "お届け先部署名")
        tableMapping.ColumnMappings.Add("お届け先名前", "お届け先名前")
        tableMapping.ColumnMappings.Add("お届け先フリガナ", "お届け先フリガナ")
        tableMapping.ColumnMappings.Add("お届け先郵便番号", "お届け先郵便番号")
        tableMapping.ColumnMappings.Add("お届け先都道府県", "お届け先都道府県")
        tableMapping.ColumnMappings.Add("お届け先住所", "お届け先住所")
        tableMapping.ColumnMappings.Add("お届け先電話番号", "お届け先電話番号")
        tableMapping.ColumnMappings.Add("お届け先ＦＡＸ", "お届け先ＦＡＸ")
        tableMapping.ColumnMappings.Add("用途", "用途")
        tableMapping.ColumnMappings.Add("オプション", "オプション")
        tableMapping.ColumnMappings.Add("オプション備考欄", "オプション備考欄")
        tableMapping.ColumnMappings.Add("お届け希望日", "お届け希望日")
        tableMapping.ColumnMappings.Add("お届け希望時間帯", "お届け希望時間帯")
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
        Me._adapter.InsertCommand.Connection = Me.Connection
        Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[SALES] ([受注番号], [会社名], [部署名], [名前], [フリガナ], [郵便番号"& _ 
            "], [都道府県], [住所], [電話番号], [FAX番号], [MAIL], [受注日], [小計], [代金引換手数料], [送"& _ 
            "料オプション１], [送料オプション２], [送料], [オプション代], [ＮＰ請求書発行手数料], [合計"& _ 
            "金額], [支払方法], [送り主], [送り主会社名], [送り主部署名], [送り主名前], [送り主フリガ"& _ 
            "ナ], [送り主郵便番号], [送り主都道府県], [送り主住所], [送り主電話番号], [送り主ＦＡＸ], ["& _ 
            "お届け先], [お届け先会社名], [お届け先部署名], [お届け先名前], [お届け先フリガナ], [お届"& _ 
            "け先郵便番号], [お届け先都道府県], [お届け先住所], [お届け先電話番号], [お届け先ＦＡＸ],"& _ 
            " [用途], [オプション], [オプション備考欄], [お届け希望日], [お届け希望時間帯]) VALUES (@"& _ 
            "受注番号, @会社名, @部署名, @名前, @フリガナ, @郵便番号, @都道府県, @住所, @電話番号, @FA"& _ 
            "X番号, @MAIL, @受注日, @小計, @代金引換手数料, @送料オプション１, @送料オプション２, @送"& _ 
            "料, @オプション代, @ＮＰ請求書発行手数料, @合計金額, @支払方法, @送り主, @送り主会社名, "& _ 
            "@送り主部署名, @送り主名前, @送り主フリガナ, @送り主郵便番号, @送り主都道府県, @送り主住"& _ 
            "所, @送り主電話番号, @送り主ＦＡＸ, @お届け先, @お届け先会社名, @お届け先部署名, @お届け"& _ 
            "先名前, @お届け先フリガナ, @お届け先郵便番号, @お届け先都道府県, @お届け先住所, @お届け先"& _ 
            "電話番号, @お届け先ＦＡＸ, @用途, @オプション, @オプション備考欄, @お届け希望日, @お届け"& _ 
            "希望時間帯)"
        Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@受注番号", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "受注番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@部署名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@名前", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@フリガナ", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@都道府県", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FAX番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MAIL", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MAIL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@受注日", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "受注日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@小計", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "小計", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代金引換手数料", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代金引換手数料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料オプション１", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料オプション１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料オプション２", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料オプション２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション代", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション代", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＮＰ請求書発行手数料", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ＮＰ請求書発行手数料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@合計金額", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "合計金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支払方法", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "支払方法", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主会社名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主部署名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主名前", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主フリガナ", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主郵便番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主都道府県", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主住所", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主電話番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主ＦＡＸ", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先会社名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先部署名", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先名前", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先フリガナ", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先郵便番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先都道府県", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先住所", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先電話番号", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先ＦＡＸ", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@用途", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "用途", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション備考欄", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション備考欄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け希望日", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け希望日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け希望時間帯", Global.System.Data.SqlDbType.NChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け希望時間帯", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        Me._connection.ConnectionString = My.MySettings.Default.SALESConnectionString
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitCommandCollection()
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        Me._commandCollection(0).CommandText = "SELECT 受注番号, 会社名, 部署名, 名前, フリガナ, 郵便番号, 都道府県, 住所, 電話番号, FAX番"& _ 
            "号, MAIL, 受注日, 小計, 代金引換手数料, 送料オプション１, 送料オプション２, 送料, オプション"& _ 
            "代, ＮＰ請求書発行手数料, 合計金額, 支払方法, 送り主, 送り主会社名, 送り主部署名, 送り"& _ 
            "主名前, 送り主フリガナ, 送り主郵便番号, 送り主都道府県, 送り主住所, 送り主電話番号, 送"& _ 
            "り主ＦＡＸ, お届け先, お届け先会社名, お届け先部署名, お届け先名前, お届け先フリガナ, お"& _ 
            "届け先郵便番号, お届け先都道府県, お届け先住所, お届け先電話番号, お届け先ＦＡＸ, 用途,"& _ 
            " オプション, オプション備考欄, お届け希望日, お届け希望時間帯 FROM dbo.SALES"
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(1).Connection = Me.Connection
        Me._commandCollection(1).CommandText = "SELECT 受注番号, 会社名, 部署名, 名前, フリガナ, 郵便番号, 都道府県, 住所, 電話番号, FAX番"& _ 
            "号, MAIL, 受注日, 小計, 代金引換手数料, 送料オプション１, 送料オプション２, 送料, オプション"& _ 
            "代, ＮＰ請求書発行手数料, 合計金額, 支払方法, 送り主, 送り主会社名, 送り主部署名, 送り"& _ 
            "主名前, 送り主フリガナ, 送り主郵便番号, 送り主都道府県, 送り主住所, 送り主電話番号, 送"& _ 
            "り主ＦＡＸ, お届け先, お届け先会社名, お届け先部署名, お届け先名前, お届け先フリガナ, お"& _ 
            "届け先郵便番号, お届け先都道府県, お届け先住所, お届け先電話番号, お届け先ＦＡＸ, 用途,"& _ 
            " オプション, オプション備考欄, お届け希望日, お届け希望時間帯 FROM dbo.SALES"
        Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(2).Connection = Me.Connection
        Me._commandCollection(2).CommandText = "INSERT INTO [dbo].[SALES] ([受注番号], [会社名], [部署名], [名前], [フリガナ], [郵便番号"& _ 
            "], [都道府県], [住所], [電話番号], [FAX番号], [MAIL], [受注日], [小計], [代金引換手数料], [送"& _ 
            "料オプション１], [送料オプション２], [送料], [オプション代], [ＮＰ請求書発行手数料], [合計"& _ 
            "金額], [支払方法], [送り主], [送り主会社名], [送り主部署名], [送り主名前], [送り主フリガ"& _ 
            "ナ], [送り主郵便番号], [送り主都道府県], [送り主住所], [送り主電話番号], [送り主ＦＡＸ], ["& _ 
            "お届け先], [お届け先会社名], [お届け先部署名], [お届け先名前], [お届け先フリガナ], [お届"& _ 
            "け先郵便番号], [お届け先都道府県], [お届け先住所], [お届け先電話番号], [お届け先ＦＡＸ],"& _ 
            " [用途], [オプション], [オプション備考欄], [お届け希望日], [お届け希望時間帯]) VALUES (@"& _ 
            "受注番号, @会社名, @部署名, @名前, @フリガナ, @郵便番号, @都道府県, @住所, @電話番号, @FA"& _ 
            "X番号, @MAIL, @受注日, @小計, @代金引換手数料, @送料オプション１, @送料オプション２, @送"& _ 
            "料, @オプション代, @ＮＰ請求書発行手数料, @合計金額, @支払方法, @送り主, @送り主会社名, "& _ 
            "@送り主部署名, @送り主名前, @送り主フリガナ, @送り主郵便番号, @送り主都道府県, @送り主住"& _ 
            "所, @送り主電話番号, @送り主ＦＡＸ, @お届け先, @お届け先会社名, @お届け先部署名, @お届け"& _ 
            "先名前, @お届け先フリガナ, @お届け先郵便番号, @お届け先都道府県, @お届け先住所, @お届け先"& _ 
            "電話番号, @お届け先ＦＡＸ, @用途, @オプション, @オプション備考欄, @お届け希望日, @お届け"& _ 
            "希望時間帯)"
        Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@受注番号", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "受注番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@会社名", Global.System.Data.SqlDbType.NChar, 20, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@部署名", Global.System.Data.SqlDbType.NChar, 100, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@名前", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@フリガナ", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@郵便番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@都道府県", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@住所", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@電話番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FAX番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "FAX番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MAIL", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MAIL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@受注日", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "受注日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@小計", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "小計", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@代金引換手数料", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "代金引換手数料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料オプション１", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料オプション１", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料オプション２", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料オプション２", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送料", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション代", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション代", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ＮＰ請求書発行手数料", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ＮＰ請求書発行手数料", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@合計金額", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "合計金額", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@支払方法", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "支払方法", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主会社名", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主部署名", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主名前", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主フリガナ", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主郵便番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主都道府県", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主住所", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主電話番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@送り主ＦＡＸ", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "送り主ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先会社名", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先会社名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先部署名", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先部署名", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先名前", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先名前", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先フリガナ", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先フリガナ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先郵便番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先郵便番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先都道府県", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先都道府県", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先住所", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先住所", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先電話番号", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先電話番号", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け先ＦＡＸ", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け先ＦＡＸ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@用途", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "用途", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@オプション備考欄", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "オプション備考欄", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け希望日", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け希望日", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@お届け希望時間帯", Global.System.Data.SqlDbType.NChar, 10, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "お届け希望時間帯", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
    Public Overloads Overridable Function Fill(ByVal dataTable As SALESDataSet1.SALESDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
    Public Overloads Overridable Function GetData() As SALESDataSet1.SALESDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As SALESDataSet1.SALESDataTable = New SALESDataSet1.SALESDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
    Public Overloads Overridable Function FillBy(ByVal dataTable As SALESDataSet1.SALESDataTable) As Integer
        Me.Adapter.SelectCommand = Me.CommandCollection(1)
        If (Me.ClearBeforeFill = true) Then
            dataTable.Clear
        End If
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataTable As SALESDataSet1.SALESDataTable) As Integer
        Return Me.Adapter.Update(dataTable)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataSet As SALESDataSet1) As Integer
        Return Me.Adapter.Update(dataSet, "SALES")
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
    Public Overloads Overridable Function Insert(ByVal 受注番号 As Integer, ByVal 会社名 As String, ByVal 部署名 As String, ByVal 名前 As String, ByVal フリガナ As String, ByVal 郵便番号 As String, ByVal 都道府県 As String, ByVal 住所 As String, ByVal 電話番号 As String, ByVal FAX番号 As String, ByVal MAIL As String, ByVal 受注日 As String, ByVal 小計 As String, ByVal 代金引換手数料 As String, ByVal 送料オプション１ As String, ByVal 送料オプション２ As String, ByVal 送料 As String, ByVal オプション代 As String, ByVal ＮＰ請求書発行手数料 As String, ByVal 合計金額 As String, ByVal 支払方法 As String, ByVal 送り主 As String, ByVal 送り主会社名 As String, ByVal 送り主部署名 As String, ByVal 送り主名前 As String, ByVal 送り主フリガナ As String, ByVal 送り主郵便番号 As String, ByVal 送り主都道府県 As String, ByVal 送り主住所 As String, ByVal 送り主電話番号 As String, ByVal 送り主ＦＡＸ As String, ByVal お届け先 As String, ByVal お届け先会社名 As String, ByVal お届け先部署名 As String, ByVal お届け先名前 As String, ByVal お届け先フリガナ As String, ByVal お届け先郵便番号 As String, ByVal お届け先都道府県 As String, ByVal お届け先住所 As String, ByVal お届け先電話番号 As String, ByVal お届け先ＦＡＸ As String, ByVal 用途 As String, ByVal オプション As String, ByVal オプション備考欄 As String, ByVal お届け希望日 As String, ByVal お届け希望時間帯 As String) As Integer
        Me.Adapter.InsertCommand.Parameters(0).Value = CType(受注番号,Integer)
        If (会社名 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(会社名,String)
        End If
        If (部署名 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(部署名,String)
        End If
        If (名前 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("名前")
        Else
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(名前,String)
        End If
        If (フリガナ Is Nothing) Then
            Throw New Global.System.ArgumentNullException("フリガナ")
        Else
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(フリガナ,String)
        End If
        If (郵便番号 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("郵便番号")
        Else
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(郵便番号,String)
        End If
        If (都道府県 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("都道府県")
        Else
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(都道府県,String)
        End If
        If (住所 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("住所")
        Else
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(住所,String)
        End If
        If (電話番号 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("電話番号")
        Else
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(電話番号,String)
        End If
        If (FAX番号 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("FAX番号")
        Else
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FAX番号,String)
        End If
        If (MAIL Is Nothing) Then
            Throw New Global.System.ArgumentNullException("MAIL")
        Else
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(MAIL,String)
        End If
        If (受注日 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("受注日")
        Else
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(受注日,String)
        End If
        If (小計 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("小計")
        Else
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(小計,String)
        End If
        If (代金引換手数料 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("代金引換手数料")
        Else
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(代金引換手数料,String)
        End If
        If (送料オプション１ Is Nothing) Then
            Throw New Global.System.ArgumentNullException("送料オプション１")
        Else
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(送料オプション１,String)
        End If
        If (送料オプション２ Is Nothing) Then
            Throw New Global.System.ArgumentNullException("送料オプション２")
        Else
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(送料オプション２,String)
        End If
        If (送料 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("送料")
        Else
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(送料,String)
        End If
        If (オプション代 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("オプション代")
        Else
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(オプション代,String)
        End If
        If (ＮＰ請求書発行手数料 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("ＮＰ請求書発行手数料")
        Else
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(ＮＰ請求書発行手数料,String)
        End If
        If (合計金額 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("合計金額")
        Else
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(合計金額,String)
        End If
        If (支払方法 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("支払方法")
        Else
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(支払方法,String)
        End If
        If (送り主 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("送り主")
        Else
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(送り主,String)
        End If
        If (送り主会社名 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(送り主会社名,String)
        End If
        If (送り主部署名 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(送り主部署名,String)
        End If
        If (送り主名前 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(送り主名前,String)
        End If
        If (送り主フリガナ Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(送り主フリガナ,String)
        End If
        If (送り主郵便番号 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(送り主郵便番号,String)
        End If
        If (送り主都道府県 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(送り主都道府県,String)
        End If
        If (送り主住所 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(送り主住所,String)
        End If
        If (送り主電話番号 Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(送り主電話番号,String)
        End If
        If (送り主ＦＡＸ Is Nothing) Then
            Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
        Else
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(送り主ＦＡＸ,String)
        End If
        If (お届け先 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先")
        Else
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(お届け先,String)
        End If
        If (お届け先会社名 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先会社名")
        Else
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(お届け先会社名,String)
        End If
        If (お届け先部署名 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先部署名")
        Else
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(お届け先部署名,String)
        End If
        If (お届け先名前 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先名前")
        Else
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(お届け先名前,String)
        End If
        If (お届け先フリガナ Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先フリガナ")
        Else
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(お届け先フリガナ,String)
        End If
        If (お届け先郵便番号 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先郵便番号")
        Else
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(お届け先郵便番号,String)
        End If
        If (お届け先都道府県 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先都道府県")
        Else
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(お届け先都道府県,String)
        End If
        If (お届け先住所 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先住所")
        Else
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(お届け先住所,String)
        End If
        If (お届け先電話番号 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先電話番号")
        Else
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(お届け先電話番号,String)
        End If
        If (お届け先ＦＡＸ Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け先ＦＡＸ")
        Else
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(お届け先ＦＡＸ,String)
        End If
        If (用途 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("用途")
        Else
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(用途,String)
        End If
        If (オプション Is Nothing) Then
            Throw New Global.System.ArgumentNullException("オプション")
        Else
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(オプション,String)
        End If
        If (オプション備考欄 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("オプション備考欄")
        Else
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(オプション備考欄,String)
        End If
        If (お届け希望日 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け希望日")
        Else
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(お届け希望日,String)
        End If
        If (お届け希望時間帯 Is Nothing) Then
            Throw New Global.System.ArgumentNullException("お届け希望時間帯")
        Else
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(お届け希望時間帯,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
        If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            Me.Adapter.InsertCommand.Connection.Open
        End If
        Try 
            Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
            Return returnValue
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                Me.Adapter.InsertCommand.Connection.Close
            End If
        End Try
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, false)>  _
    Public Overloads Overridable Function InsertQuery(ByVal 受注番号 As Integer, ByVal 会社名 As String, ByVal 部署名 As String, ByVal 名前 As String, ByVal フリガナ As String, ByVal 郵便番号 As String, ByVal 都道府県 As String, ByVal 住所 As String, ByVal 電話番号 As String, ByVal FAX番号 As String, ByVal MAIL As String, ByVal 受注日 As String, ByVal 小計 As String, ByVal 代金引換手数料 As String, ByVal 送料オプション１ As String, ByVal 送料オプション２ As String, ByVal 送料 As String, ByVal オプション代 As String, ByVal ＮＰ請求書発行手数料 As String, ByVal 合計金額 As String, ByVal 支払方法 As String, ByVal 送り主 As String, ByVal 送り主会社名 As String, ByVal 送り主部署名 As String, ByVal 送り主名前 As String, ByVal 送り主フリガナ As String, ByVal 送り主郵便番号 As String, ByVal 送り主都道府県 As String, ByVal 送り主住所 As String, ByVal 送り主電話番号 As String, ByVal 送り主ＦＡＸ As String, ByVal お届け先 As String, ByVal お届け先会社名 As String, ByVal お届け先部署名 As String, ByVal お届け先名前 As String, ByVal お届け先フリガナ As String, ByVal お届け先郵便番号 As String, ByVal お届け先都道府県 As String, ByVal お届け先住所 As String, ByVal お届け先電話番号 As String, ByVal お届け先ＦＡＸ As String, ByVal 用途 As String, ByVal オプション As String, ByVal オプション備考欄 As String, ByVal お届け希望日 As String, ByVal お届け希望時間帯 As String) As Integer
        Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(2)
        command.Parameters(0).Value = CType(受注番号,Integer)
        If (会社名 Is Nothing) Then
            command.Parameters(1).Value = Global.System.DBNull.Value
        Else
            command.Parameters(1).Value = CType(会社名,String)
        End If
        If (部署名 Is Nothing) Then
            command.Parameters(2).Value = Global.System.DBNull.Value
        Else
            command.Parameters(2).Value = CType(部署名,String)
        End If
        If (名前 Is Nothing) Then
            command.Parameters(3).Value = Global.System.DBNull.Value
        Else
            command.Parameters(3).Value = CType(名前,String)
        End If
        If (フリガナ Is Nothing) Then
            command.Parameters(4).Value = Global.System.DBNull.Value
        Else
            command.Parameters(4).Value = CType(フリガナ,String)
        End If
        If (郵便番号 Is Nothing) Then
            command.Parameters(5).Value = Global.System.DBNull.Value
        Else
            command.Parameters(5).Value = CType(郵便番号,String)
        End If
        If (都道府県 Is Nothing) Then
            command.Parameters(6).Value = Global.System.DBNull.Value
        Else
            command.Parameters(6).Value = CType(都道府県,String)
        End If
        If (住所 Is Nothing) Then
            command.Parameters(7).Value = Global.System.DBNull.Value
        Else
            command.Parameters(7).Value = CType(住所,String)
        End If
        If (電話番号 Is Nothing) Then
            command.Parameters(8).Value = Global.System.DBNull.Value
        Else
            command.Parameters(8).Value = CType(電話番号,String)
        End If
        If (FAX番号 Is Nothing) Then
            command.Parameters(9).Value = Global.System.DBNull.Value
        Else
            command.Parameters(9).Value = CType(FAX番号,String)
        End If
        If (MAIL Is Nothing) Then
            command.Parameters(10).Value = Global.System.DBNull.Value
        Else
            command.Parameters(10).Value = CType(MAIL,String)
        End If
        If (受注日 Is Nothing) Then
            command.Parameters(11).Value = Global.System.DBNull.Value
        Else
            command.Parameters(11).Value = CType(受注日,String)
        End If
        If (小計 Is Nothing) Then
            command.Parameters(12).Value = Global.System.DBNull.Value
        Else
            command.Parameters(12).Value = CType(小計,String)
        End If
        If (代金引換手数料 Is Nothing) Then
            command.Parameters(13).Value = Global.System.DBNull.Value
        Else
            command.Parameters(13).Value = CType(代金引換手数料,String)
        End If
        If (送料オプション１ Is Nothing) Then
            command.Parameters(14).Value = Global.System.DBNull.Value
        Else
            command.Parameters(14).Value = CType(送料オプション１,String)
        End If
        If (送料オプション２ Is Nothing) Then
            command.Parameters(15).Value = Global.System.DBNull.Value
        Else
            command.Parameters(15).Value = CType(送料オプション２,String)
        End If
        If (送料 Is Nothing) Then
            command.Parameters(16).Value = Global.System.DBNull.Value
        Else
            command.Parameters(16).Value = CType(送料,String)
        End If
        If (オプション代 Is Nothing) Then
            command.Parameters(17).Value = Global.System.DBNull.Value
        Else
            command.Parameters(17).Value = CType(オプション代,String)
        End If
        If (ＮＰ請求書発行手数料 Is Nothing) Then
            command.Parameters(18).Value = Global.System.DBNull.Value
        Else
            command.Parameters(18).Value = CType(ＮＰ請求書発行手数料,String)
        End If
        If (合計金額 Is Nothing) Then
            command.Parameters(19).Value = Global.System.DBNull.Value
        Else
            command.Parameters(19).Value = CType(合計金額,String)
        End If
        If (支払方法 Is Nothing) Then
            command.Parameters(20).Value = Global.System.DBNull.Value
        Else
            command.Parameters(20).Value = CType(支払方法,String)
        End If
        If (送り主 Is Nothing) Then
            command.Parameters(21).Value = Global.System.DBNull.Value
        Else
            command.Parameters(21).Value = CType(送り主,String)
        End If
        If (送り主会社名 Is Nothing) Then
            command.Parameters(22).Value = Global.System.DBNull.Value
        Else
            command.Parameters(22).Value = CType(送り主会社名,String)
        End If
        If (送り主部署名 Is Nothing) Then
            command.Parameters(23).Value = Global.System.DBNull.Value
        Else
            command.Parameters(23).Value = CType(送り主部署名,String)
        End If
        If (送り主名前 Is Nothing) Then
            command.Parameters(24).Value = Global.System.DBNull.Value
        Else
            command.Parameters(24).Value = CType(送り主名前,String)
        End If
        If (送り主フリガナ Is Nothing) Then
            command.Parameters(25).Value = Global.System.DBNull.Value
        Else
            command.Parameters(25).Value = CType(送り主フリガナ,String)
        End If
        If (送り主郵便番号 Is Nothing) Then
            command.Parameters(26).Value = Global.System.DBNull.Value
        Else
            command.Parameters(26).Value = CType(送り主郵便番号,String)
        End If
        If (送り主都道府県 Is Nothing) Then
            command.Parameters(27).Value = Global.System.DBNull.Value
        Else
            command.Parameters(27).Value = CType(送り主都道府県,String)
        End If
        If (送り主住所 Is Nothing) Then
            command.Parameters(28).Value = Global.System.DBNull.Value
        Else
            command.Parameters(28).Value = CType(送り主住所,String)
        End If
        If (送り主電話番号 Is Nothing) Then
            command.Parameters(29).Value = Global.System.DBNull.Value
        Else
            command.Parameters(29).Value = CType(送り主電話番号,String)
        End If
        If (送り主ＦＡＸ Is Nothing) Then
            command.Parameters(30).Value = Global.System.DBNull.Value
        Else
            command.Parameters(30).Value = CType(送り主ＦＡＸ,String)
        End If
        If (お届け先 Is Nothing) Then
            command.Parameters(31).Value = Global.System.DBNull.Value
        Else
            command.Parameters(31).Value = CType(お届け先,String)
        End If
        If (お届け先会社名 Is Nothing) Then
            command.Parameters(32).Value = Global.System.DBNull.Value
        Else
            command.Parameters(32).Value = CType(お届け先会社名,String)
        End If
        If (お届け先部署名 Is Nothing) Then
            command.Parameters(33).Value = Global.System.DBNull.Value
        Else
            command.Parameters(33).Value = CType(お届け先部署名,String)
        End If
        If (お届け先名前 Is Nothing) Then
            command.Parameters(34).Value = Global.System.DBNull.Value
        Else
            command.Parameters(34).Value = CType(お届け先名前,String)
        End If
        If (お届け先フリガナ Is Nothing) Then
            command.Parameters(35).Value = Global.System.DBNull.Value
        Else
            command.Parameters(35).Value = CType(お届け先フリガナ,String)
        End If
        If (お届け先郵便番号 Is Nothing) Then
            command.Parameters(36).Value = Global.System.DBNull.Value
        Else
            command.Parameters(36).Value = CType(お届け先郵便番号,String)
        End If
        If (お届け先都道府県 Is Nothing) Then
            command.Parameters(37).Value = Global.System.DBNull.Value
        Else
            command.Parameters(37).Value = CType(お届け先都道府県,String)
        End If
        If (お届け先住所 Is Nothing) Then
            command.Parameters(38).Value = Global.System.DBNull.Value
        Else
            command.Parameters(38).Value = CType(お届け先住所,String)
        End If
        If (お届け先電話番号 Is Nothing) Then
            command.Parameters(39).Value = Global.System.DBNull.Value
        Else
            command.Parameters(39).Value = CType(お届け先電話番号,String)
        End If
        If (お届け先ＦＡＸ Is Nothing) Then
            command.Parameters(40).Value = Global.System.DBNull.Value
        Else
            command.Parameters(40).Value = CType(お届け先ＦＡＸ,String)
        End If
        If (用途 Is Nothing) Then
            command.Parameters(41).Value = Global.System.DBNull.Value
        Else
            command.Parameters(41).Value = CType(用途,String)
        End If
        If (オプション Is Nothing) Then
            command.Parameters(42).Value = Global.System.DBNull.Value
        Else
            command.Parameters(42).Value = CType(オプション,String)
        End If
        If (オプション備考欄 Is Nothing) Then
            command.Parameters(43).Value = Global.System.DBNull.Value
        Else
            command.Parameters(43).Value = CType(オプション備考欄,String)
        End If
        If (お届け希望日 Is Nothing) Then
            command.Parameters(44).Value = Global.System.DBNull.Value
        Else
            command.Parameters(44).Value = CType(お届け希望日,String)
        End If
        If (お届け希望時間帯 Is Nothing) Then
            command.Parameters(45).Value = Global.System.DBNull.Value
        Else
            command.Parameters(45).Value = CType(お届け希望時間帯,String)
        End If
        Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
        If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                    <> Global.System.Data.ConnectionState.Open) Then
            command.Connection.Open
        End If
        Dim returnValue As Integer
        Try 
            returnValue = command.ExecuteNonQuery
        Finally
            If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                command.Connection.Close
            End If
        End Try
        Return returnValue
    End Function
End Class
