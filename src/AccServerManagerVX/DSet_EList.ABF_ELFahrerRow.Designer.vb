Namespace AccServerManagerVX

    Partial Public Class DSet_EList
        Inherits Global.System.Data.DataSet
        
        Partial Public Class DFahrerRow
            Inherits Global.System.Data.DataRow
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKurzNull()
                Me(Me.tableDFahrer.KurzColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsVornameNull() As Boolean
                Return Me.IsNull(Me.tableDFahrer.VornameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetVornameNull()
                Me(Me.tableDFahrer.VornameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNachnameNull() As Boolean
                Return Me.IsNull(Me.tableDFahrer.NachnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNachnameNull()
                Me(Me.tableDFahrer.NachnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNationNull() As Boolean
                Return Me.IsNull(Me.tableDFahrer.NationColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNationNull()
                Me(Me.tableDFahrer.NationColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class DCarsRow
            Inherits Global.System.Data.DataRow
            
            Private tableDCars As DCarsDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDCars = CType(Me.Table,DCarsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableDCars.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableDCars.IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Fahrzeug() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDCars.FahrzeugColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fahrzeug in Tabelle DCars ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDCars.FahrzeugColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsFahrzeugNull() As Boolean
                Return Me.IsNull(Me.tableDCars.FahrzeugColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetFahrzeugNull()
                Me(Me.tableDCars.FahrzeugColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class DCupsRow
            Inherits Global.System.Data.DataRow
            
            Private tableDCups As DCupsDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDCups = CType(Me.Table,DCupsDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableDCups.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableDCups.IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property CUp() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDCups.CUpColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CUp in Tabelle DCups ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDCups.CUpColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DTeamFahrerRow() As DTeamFahrerRow
                Get
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("DataTeamFahrerDataCups")),DTeamFahrerRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("DataTeamFahrerDataCups"))
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsCUpNull() As Boolean
                Return Me.IsNull(Me.tableDCups.CUpColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetCUpNull()
                Me(Me.tableDCups.CUpColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ABF_ELFahrerRow
            Inherits Global.System.Data.DataRow
            
            Private tableABF_ELFahrer As ABF_ELFahrerDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableABF_ELFahrer = CType(Me.Table,ABF_ELFahrerDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID_Team() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.ID_TeamColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Team in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.ID_TeamColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TPos() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.TPosColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TPos in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.TPosColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SteamID() As String
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.SteamIDColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SteamID in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.SteamIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Kurz() As String
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.KurzColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Kurz in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.KurzColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Vorname() As String
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.VornameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Vorname in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.VornameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Nachname() As String
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.NachnameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nachname in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.NachnameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID_Kategorie() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.ID_KategorieColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Kategorie in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.ID_KategorieColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID_Cup() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.ID_CupColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Cup in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.ID_CupColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Nation() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ELFahrer.NationColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nation in Tabelle ABF_ELFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ELFahrer.NationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property DEntryTeamRow() As DEntryTeamRow
                Get
                    Return CType(Me.GetParentRow(Me.Table.ParentRelations("Team_ABF_ELFahrer")),DEntryTeamRow)
                End Get
                Set
                    Me.SetParentRow(value, Me.Table.ParentRelations("Team_ABF_ELFahrer"))
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsID_TeamNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.ID_TeamColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetID_TeamNull()
                Me(Me.tableABF_ELFahrer.ID_TeamColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsTPosNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.TPosColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetTPosNull()
                Me(Me.tableABF_ELFahrer.TPosColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsSteamIDNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.SteamIDColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetSteamIDNull()
                Me(Me.tableABF_ELFahrer.SteamIDColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsKurzNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.KurzColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetKurzNull()
                Me(Me.tableABF_ELFahrer.KurzColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsVornameNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.VornameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetVornameNull()
                Me(Me.tableABF_ELFahrer.VornameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNachnameNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.NachnameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNachnameNull()
                Me(Me.tableABF_ELFahrer.NachnameColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsID_KategorieNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.ID_KategorieColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetID_KategorieNull()
                Me(Me.tableABF_ELFahrer.ID_KategorieColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsID_CupNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.ID_CupColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetID_CupNull()
                Me(Me.tableABF_ELFahrer.ID_CupColumn) = Global.System.Convert.DBNull
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNationNull() As Boolean
                Return Me.IsNull(Me.tableABF_ELFahrer.NationColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNationNull()
                Me(Me.tableABF_ELFahrer.NationColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class ABF_ACCFahrerRow
            Inherits Global.System.Data.DataRow
            
            Private tableABF_ACCFahrer As ABF_ACCFahrerDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableABF_ACCFahrer = CType(Me.Table,ABF_ACCFahrerDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property SteamID() As String
                Get
                    Return CType(Me(Me.tableABF_ACCFahrer.SteamIDColumn),String)
                End Get
                Set
                    Me(Me.tableABF_ACCFahrer.SteamIDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Name() As String
                Get
                    Try 
                        Return CType(Me(Me.tableABF_ACCFahrer.NameColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle ABF_ACCFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableABF_ACCFahrer.NameColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNameNull() As Boolean
                Return Me.IsNull(Me.tableABF_ACCFahrer.NameColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNameNull()
                Me(Me.tableABF_ACCFahrer.NameColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Class DNationRow
            Inherits Global.System.Data.DataRow
            
            Private tableDNation As DNationDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDNation = CType(Me.Table,DNationDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableDNation.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableDNation.IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property Nation() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDNation.NationColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Nation in Tabelle DNation ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDNation.NationColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Function IsNationNull() As Boolean
                Return Me.IsNull(Me.tableDNation.NationColumn)
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Sub SetNationNull()
                Me(Me.tableDNation.NationColumn) = Global.System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class DTeamFahrerRow
            Inherits Global.System.Data.DataRow
            
            Private tableDTeamFahrer As DTeamFahrerDataTable
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                MyBase.New(rb)
                Me.tableDTeamFahrer = CType(Me.Table,DTeamFahrerDataTable)
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID() As Integer
                Get
                    Return CType(Me(Me.tableDTeamFahrer.IDColumn),Integer)
                End Get
                Set
                    Me(Me.tableDTeamFahrer.IDColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID_Team() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableDTeamFahrer.ID_TeamColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Team in Tabelle DTeamFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDTeamFahrer.ID_TeamColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property TPos() As Integer
                Get
                    Try 
                        Return CType(Me(Me.tableDTeamFahrer.TPosColumn),Integer)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TPos in Tabelle DTeamFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDTeamFahrer.TPosColumn) = value
                End Set
            End Property
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Public Property ID_Steam() As String
                Get
                    Try 
                        Return CType(Me(Me.tableDTeamFahrer.ID_SteamColumn),String)
                    Catch e As Global.System.InvalidCastException
                        Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ID_Steam in Tabelle DTeamFahrer ist DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableDTeamFahrer.ID_SteamColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class

End Namespace
