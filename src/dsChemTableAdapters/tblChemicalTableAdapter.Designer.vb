Namespace dsChemTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class tblChemicalTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.Odbc.OdbcDataAdapter
        
        Private _connection As Global.System.Data.Odbc.OdbcConnection
        
        Private _transaction As Global.System.Data.Odbc.OdbcTransaction
        
        Private _commandCollection() As Global.System.Data.Odbc.OdbcCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.Odbc.OdbcDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.Odbc.OdbcConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.Odbc.OdbcCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.Odbc.OdbcTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.Odbc.OdbcCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.Odbc.OdbcDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tblChemical"
            tableMapping.ColumnMappings.Add("ChemID", "ChemID")
            tableMapping.ColumnMappings.Add("ChemName", "ChemName")
            tableMapping.ColumnMappings.Add("Type", "Type")
            tableMapping.ColumnMappings.Add("PropTemperature", "PropTemperature")
            tableMapping.ColumnMappings.Add("MolMass", "MolMass")
            tableMapping.ColumnMappings.Add("MeltingPoint", "MeltingPoint")
            tableMapping.ColumnMappings.Add("VaporPressure", "VaporPressure")
            tableMapping.ColumnMappings.Add("Solubility", "Solubility")
            tableMapping.ColumnMappings.Add("LKOW", "LKOW")
            tableMapping.ColumnMappings.Add("HL_Water", "HL_Water")
            tableMapping.ColumnMappings.Add("HL_Sed", "HL_Sed")
            tableMapping.ColumnMappings.Add("Koc", "Koc")
            tableMapping.ColumnMappings.Add("Kp_i", "Kp_i")
            tableMapping.ColumnMappings.Add("D_i", "D_i")
            tableMapping.ColumnMappings.Add("s_i", "s_i")
            tableMapping.ColumnMappings.Add("Kp_p", "Kp_p")
            tableMapping.ColumnMappings.Add("D_p", "D_p")
            tableMapping.ColumnMappings.Add("s_p", "s_p")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.Odbc.OdbcCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [tblChemical] WHERE (([ChemID] = ?) AND ((? = 1 AND [ChemName] IS NUL"& _ 
                "L) OR ([ChemName] = ?)) AND ((? = 1 AND [Type] IS NULL) OR ([Type] = ?)) AND (("& _ 
                "? = 1 AND [PropTemperature] IS NULL) OR ([PropTemperature] = ?)) AND ((? = 1 AN"& _ 
                "D [MolMass] IS NULL) OR ([MolMass] = ?)) AND ((? = 1 AND [MeltingPoint] IS NULL)"& _ 
                " OR ([MeltingPoint] = ?)) AND ((? = 1 AND [VaporPressure] IS NULL) OR ([VaporPre"& _ 
                "ssure] = ?)) AND ((? = 1 AND [Solubility] IS NULL) OR ([Solubility] = ?)) AND (("& _ 
                "? = 1 AND [LKOW] IS NULL) OR ([LKOW] = ?)) AND ((? = 1 AND [HL_Water] IS NULL) O"& _ 
                "R ([HL_Water] = ?)) AND ((? = 1 AND [HL_Sed] IS NULL) OR ([HL_Sed] = ?)) AND ((?"& _ 
                " = 1 AND [Koc] IS NULL) OR ([Koc] = ?)) AND ((? = 1 AND [Kp_i] IS NULL) OR ([Kp_"& _ 
                "i] = ?)) AND ((? = 1 AND [D_i] IS NULL) OR ([D_i] = ?)) AND ((? = 1 AND [s_i] IS"& _ 
                " NULL) OR ([s_i] = ?)) AND ((? = 1 AND [Kp_p] IS NULL) OR ([Kp_p] = ?)) AND ((? ="& _ 
                " 1 AND [D_p] IS NULL) OR ([D_p] = ?)) AND ((? = 1 AND [s_p] IS NULL) OR ([s_p] ="& _ 
                " ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_ChemID", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_ChemName", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_ChemName", Global.System.Data.Odbc.OdbcType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_PropTemperature", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_PropTemperature", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_MolMass", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_MolMass", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_MeltingPoint", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_MeltingPoint", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_VaporPressure", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_VaporPressure", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Solubility", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Solubility", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_LKOW", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_LKOW", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HL_Water", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HL_Water", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HL_Sed", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HL_Sed", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Koc", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Koc", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Kp_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Kp_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_D_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_D_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_s_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_s_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Kp_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Kp_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_D_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_D_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_s_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_s_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.InsertCommand = New Global.System.Data.Odbc.OdbcCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [tblChemical] ([ChemID], [ChemName], [Type], [PropTemperature], [MolM"& _ 
                "ass], [MeltingPoint], [VaporPressure], [Solubility], [LKOW], [HL_Water], [HL_Sed"& _ 
                "], [Koc], [Kp_i], [D_i], [s_i], [Kp_p], [D_p], [s_p]) VALUES (?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ChemID", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ChemName", Global.System.Data.Odbc.OdbcType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("PropTemperature", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("MolMass", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("MeltingPoint", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("VaporPressure", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Solubility", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LKOW", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HL_Water", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HL_Sed", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Koc", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Kp_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("D_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("s_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Kp_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("D_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("s_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand = New Global.System.Data.Odbc.OdbcCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [tblChemical] SET [ChemID] = ?, [ChemName] = ?, [Type] = ?, [PropTemperatu"& _ 
                "re] = ?, [MolMass] = ?, [MeltingPoint] = ?, [VaporPressure] = ?, [Solubility] = "& _ 
                "?, [LKOW] = ?, [HL_Water] = ?, [HL_Sed] = ?, [Koc] = ?, [Kp_i] = ?, [D_i] = ?, ["& _ 
                "s_i] = ?, [Kp_p] = ?, [D_p] = ?, [s_p] = ? WHERE (([ChemID] = ?) AND ((? = 1 AND"& _ 
                " [ChemName] IS NULL) OR ([ChemName] = ?)) AND ((? = 1 AND [Type] IS NULL) OR ([T"& _ 
                "ype] = ?)) AND ((? = 1 AND [PropTemperature] IS NULL) OR ([PropTemperature] = ?)"& _ 
                ") AND ((? = 1 AND [MolMass] IS NULL) OR ([MolMass] = ?)) AND ((? = 1 AND [Meltin"& _ 
                "gPoint] IS NULL) OR ([MeltingPoint] = ?)) AND ((? = 1 AND [VaporPressure] IS NUL"& _ 
                "L) OR ([VaporPressure] = ?)) AND ((? = 1 AND [Solubility] IS NULL) OR ([Solubili"& _ 
                "ty] = ?)) AND ((? = 1 AND [LKOW] IS NULL) OR ([LKOW] = ?)) AND ((? = 1 AND [HL_W"& _ 
                "ater] IS NULL) OR ([HL_Water] = ?)) AND ((? = 1 AND [HL_Sed] IS NULL) OR ([HL_Se"& _ 
                "d] = ?)) AND ((? = 1 AND [Koc] IS NULL) OR ([Koc] = ?)) AND ((? = 1 AND [Kp_i] I"& _ 
                "S NULL) OR ([Kp_i] = ?)) AND ((? = 1 AND [D_i] IS NULL) OR ([D_i] = ?)) AND ((? ="& _ 
                " 1 AND [s_i] IS NULL) OR ([s_i] = ?)) AND ((? = 1 AND [Kp_p] IS NULL) OR ([Kp_p]"& _ 
                " = ?)) AND ((? = 1 AND [D_p] IS NULL) OR ([D_p] = ?)) AND ((? = 1 AND [s_p] IS NU"& _ 
                "LL) OR ([s_p] = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ChemID", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemID", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("ChemName", Global.System.Data.Odbc.OdbcType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("PropTemperature", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("MolMass", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("MeltingPoint", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("VaporPressure", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Solubility", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("LKOW", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HL_Water", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("HL_Sed", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Koc", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Kp_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("D_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("s_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Kp_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("D_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("s_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_ChemID", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemID", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_ChemName", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_ChemName", Global.System.Data.Odbc.OdbcType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ChemName", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Type", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Type", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_PropTemperature", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_PropTemperature", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "PropTemperature", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_MolMass", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_MolMass", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MolMass", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_MeltingPoint", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_MeltingPoint", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MeltingPoint", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_VaporPressure", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_VaporPressure", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VaporPressure", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Solubility", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Solubility", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Solubility", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_LKOW", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_LKOW", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LKOW", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HL_Water", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HL_Water", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Water", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_HL_Sed", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_HL_Sed", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HL_Sed", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Koc", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Koc", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Koc", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Kp_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Kp_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_D_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_D_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_s_i", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_s_i", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_i", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_Kp_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_Kp_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Kp_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_D_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_D_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "D_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("IsNull_s_p", Global.System.Data.Odbc.OdbcType.Int, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Original, true, Nothing))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.Odbc.OdbcParameter("Original_s_p", Global.System.Data.Odbc.OdbcType.Double, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "s_p", Global.System.Data.DataRowVersion.Original, false, Nothing))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.Odbc.OdbcConnection
            Me._connection.ConnectionString = Global.WindowsApplication1.My.MySettings.Default.ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.Odbc.OdbcCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.Odbc.OdbcCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT ChemID, ChemName, Type, PropTemperature, MolMass, MeltingPoint, VaporPress"& _ 
                "ure, Solubility, LKOW, HL_Water, HL_Sed, Koc, Kp_i, D_i, s_i, Kp_p, D_p, s_p"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM  tblChemica"& _ 
                "l"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dsChem.tblChemicalDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dsChem.tblChemicalDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dsChem.tblChemicalDataTable = New dsChem.tblChemicalDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As dsChem.tblChemicalDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As dsChem) As Integer
            Return Me.Adapter.Update(dataSet, "tblChemical")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_ChemID As Global.System.Nullable(Of Integer), ByVal Original_ChemName As String, ByVal Original_Type As Global.System.Nullable(Of Integer), ByVal Original_PropTemperature As Global.System.Nullable(Of Double), ByVal Original_MolMass As Global.System.Nullable(Of Double), ByVal Original_MeltingPoint As Global.System.Nullable(Of Double), ByVal Original_VaporPressure As Global.System.Nullable(Of Double), ByVal Original_Solubility As Global.System.Nullable(Of Double), ByVal Original_LKOW As Global.System.Nullable(Of Double), ByVal Original_HL_Water As Global.System.Nullable(Of Double), ByVal Original_HL_Sed As Global.System.Nullable(Of Double), ByVal Original_Koc As Global.System.Nullable(Of Double), ByVal Original_Kp_i As Global.System.Nullable(Of Double), ByVal Original_D_i As Global.System.Nullable(Of Double), ByVal Original_s_i As Global.System.Nullable(Of Double), ByVal Original_Kp_p As Global.System.Nullable(Of Integer), ByVal Original_D_p As Global.System.Nullable(Of Integer), ByVal Original_s_p As Global.System.Nullable(Of Integer)) As Integer
            If (Original_ChemID.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ChemID.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Original_ChemName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ChemName,String)
            End If
            If (Original_Type.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Type.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_PropTemperature.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_PropTemperature.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_MolMass.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_MolMass.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_MeltingPoint.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_MeltingPoint.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_VaporPressure.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_VaporPressure.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_Solubility.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Solubility.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_LKOW.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_LKOW.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_HL_Water.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_HL_Water.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_HL_Sed.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_HL_Sed.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_Koc.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Koc.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_Kp_i.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Kp_i.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_D_i.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_D_i.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_s_i.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_s_i.Value,Double)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_Kp_p.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Kp_p.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_D_p.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_D_p.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_s_p.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_s_p.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal ChemID As Global.System.Nullable(Of Integer), ByVal ChemName As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal PropTemperature As Global.System.Nullable(Of Double), ByVal MolMass As Global.System.Nullable(Of Double), ByVal MeltingPoint As Global.System.Nullable(Of Double), ByVal VaporPressure As Global.System.Nullable(Of Double), ByVal Solubility As Global.System.Nullable(Of Double), ByVal LKOW As Global.System.Nullable(Of Double), ByVal HL_Water As Global.System.Nullable(Of Double), ByVal HL_Sed As Global.System.Nullable(Of Double), ByVal Koc As Global.System.Nullable(Of Double), ByVal Kp_i As Global.System.Nullable(Of Double), ByVal D_i As Global.System.Nullable(Of Double), ByVal s_i As Global.System.Nullable(Of Double), ByVal Kp_p As Global.System.Nullable(Of Integer), ByVal D_p As Global.System.Nullable(Of Integer), ByVal s_p As Global.System.Nullable(Of Integer)) As Integer
            If (ChemID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(ChemID.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ChemName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ChemName,String)
            End If
            If (Type.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Type.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PropTemperature.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(PropTemperature.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MolMass.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(MolMass.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (MeltingPoint.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(MeltingPoint.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (VaporPressure.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(VaporPressure.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Solubility.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Solubility.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (LKOW.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(LKOW.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HL_Water.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(HL_Water.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (HL_Sed.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(HL_Sed.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Koc.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Koc.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Kp_i.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Kp_i.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (D_i.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(D_i.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (s_i.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(s_i.Value,Double)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Kp_p.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Kp_p.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (D_p.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(D_p.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (s_p.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(s_p.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ChemID As Global.System.Nullable(Of Integer), ByVal ChemName As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal PropTemperature As Global.System.Nullable(Of Double), ByVal MolMass As Global.System.Nullable(Of Double), ByVal MeltingPoint As Global.System.Nullable(Of Double), ByVal VaporPressure As Global.System.Nullable(Of Double), ByVal Solubility As Global.System.Nullable(Of Double), ByVal LKOW As Global.System.Nullable(Of Double), ByVal HL_Water As Global.System.Nullable(Of Double), ByVal HL_Sed As Global.System.Nullable(Of Double), ByVal Koc As Global.System.Nullable(Of Double), ByVal Kp_i As Global.System.Nullable(Of Double), ByVal D_i As Global.System.Nullable(Of Double), ByVal s_i As Global.System.Nullable(Of Double), ByVal Kp_p As Global.System.Nullable(Of Integer), ByVal D_p As Global.System.Nullable(Of Integer), ByVal s_p As Global.System.Nullable(Of Integer), ByVal Original_ChemID As Global.System.Nullable(Of Integer), ByVal Original_ChemName As String, ByVal Original_Type As Global.System.Nullable(Of Integer), ByVal Original_PropTemperature As Global.System.Nullable(Of Double), ByVal Original_MolMass As Global.System.Nullable(Of Double), ByVal Original_MeltingPoint As Global.System.Nullable(Of Double), ByVal Original_VaporPressure As Global.System.Nullable(Of Double), ByVal Original_Solubility As Global.System.Nullable(Of Double), ByVal Original_LKOW As Global.System.Nullable(Of Double), ByVal Original_HL_Water As Global.System.Nullable(Of Double), ByVal Original_HL_Sed As Global.System.Nullable(Of Double), ByVal Original_Koc As Global.System.Nullable(Of Double), ByVal Original_Kp_i As Global.System.Nullable(Of Double), ByVal Original_D_i As Global.System.Nullable(Of Double), ByVal Original_s_i As Global.System.Nullable(Of Double), ByVal Original_Kp_p As Global.System.Nullable(Of Integer), ByVal Original_D_p As Global.System.Nullable(Of Integer), ByVal Original_s_p As Global.System.Nullable(Of Integer)) As Integer
            If (ChemID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(ChemID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (ChemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ChemName,String)
            End If
            If (Type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (PropTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(PropTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (MolMass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(MolMass.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (MeltingPoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MeltingPoint.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (VaporPressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(VaporPressure.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Solubility.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Solubility.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (LKOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(LKOW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (HL_Water.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(HL_Water.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (HL_Sed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(HL_Sed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Koc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Koc.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Kp_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Kp_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (D_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(D_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (s_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(s_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Kp_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Kp_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (D_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(D_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (s_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(s_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_ChemID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_ChemID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_ChemName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ChemName,String)
            End If
            If (Original_Type.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Type.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_PropTemperature.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_PropTemperature.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_MolMass.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_MolMass.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_MeltingPoint.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_MeltingPoint.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_VaporPressure.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_VaporPressure.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_Solubility.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Solubility.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_LKOW.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_LKOW.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_HL_Water.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_HL_Water.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_HL_Sed.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_HL_Sed.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (Original_Koc.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Koc.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_Kp_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Kp_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_D_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_D_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_s_i.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_s_i.Value,Double)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_Kp_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Kp_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_D_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_D_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_s_p.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_s_p.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal ChemName As String, ByVal Type As Global.System.Nullable(Of Integer), ByVal PropTemperature As Global.System.Nullable(Of Double), ByVal MolMass As Global.System.Nullable(Of Double), ByVal MeltingPoint As Global.System.Nullable(Of Double), ByVal VaporPressure As Global.System.Nullable(Of Double), ByVal Solubility As Global.System.Nullable(Of Double), ByVal LKOW As Global.System.Nullable(Of Double), ByVal HL_Water As Global.System.Nullable(Of Double), ByVal HL_Sed As Global.System.Nullable(Of Double), ByVal Koc As Global.System.Nullable(Of Double), ByVal Kp_i As Global.System.Nullable(Of Double), ByVal D_i As Global.System.Nullable(Of Double), ByVal s_i As Global.System.Nullable(Of Double), ByVal Kp_p As Global.System.Nullable(Of Integer), ByVal D_p As Global.System.Nullable(Of Integer), ByVal s_p As Global.System.Nullable(Of Integer), ByVal Original_ChemID As Global.System.Nullable(Of Integer), ByVal Original_ChemName As String, ByVal Original_Type As Global.System.Nullable(Of Integer), ByVal Original_PropTemperature As Global.System.Nullable(Of Double), ByVal Original_MolMass As Global.System.Nullable(Of Double), ByVal Original_MeltingPoint As Global.System.Nullable(Of Double), ByVal Original_VaporPressure As Global.System.Nullable(Of Double), ByVal Original_Solubility As Global.System.Nullable(Of Double), ByVal Original_LKOW As Global.System.Nullable(Of Double), ByVal Original_HL_Water As Global.System.Nullable(Of Double), ByVal Original_HL_Sed As Global.System.Nullable(Of Double), ByVal Original_Koc As Global.System.Nullable(Of Double), ByVal Original_Kp_i As Global.System.Nullable(Of Double), ByVal Original_D_i As Global.System.Nullable(Of Double), ByVal Original_s_i As Global.System.Nullable(Of Double), ByVal Original_Kp_p As Global.System.Nullable(Of Integer), ByVal Original_D_p As Global.System.Nullable(Of Integer), ByVal Original_s_p As Global.System.Nullable(Of Integer)) As Integer
            Return Me.Update(Original_ChemID, ChemName, Type, PropTemperature, MolMass, MeltingPoint, VaporPressure, Solubility, LKOW, HL_Water, HL_Sed, Koc, Kp_i, D_i, s_i, Kp_p, D_p, s_p, Original_ChemID, Original_ChemName, Original_Type, Original_PropTemperature, Original_MolMass, Original_MeltingPoint, Original_VaporPressure, Original_Solubility, Original_LKOW, Original_HL_Water, Original_HL_Sed, Original_Koc, Original_Kp_i, Original_D_i, Original_s_i, Original_Kp_p, Original_D_p, Original_s_p)
        End Function
    End Class
    
End Namespace
