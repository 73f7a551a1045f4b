Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "17.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources_Lang
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("AccServerManagerVX.Resources_Lang", GetType(Resources_Lang).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend ReadOnly Property accserver_no_lobbyname() As String
            Get
                Return ResourceManager.GetString("accserver_no_lobbyname", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accserver_no_setting() As String
            Get
                Return ResourceManager.GetString("accserver_no_setting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg1() As String
            Get
                Return ResourceManager.GetString("accservmsg1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg2() As String
            Get
                Return ResourceManager.GetString("accservmsg2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg3() As String
            Get
                Return ResourceManager.GetString("accservmsg3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg4() As String
            Get
                Return ResourceManager.GetString("accservmsg4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg5() As String
            Get
                Return ResourceManager.GetString("accservmsg5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg6() As String
            Get
                Return ResourceManager.GetString("accservmsg6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property accservmsg7() As String
            Get
                Return ResourceManager.GetString("accservmsg7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property actioncancel() As String
            Get
                Return ResourceManager.GetString("actioncancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property adddautostartserverblock() As String
            Get
                Return ResourceManager.GetString("adddautostartserverblock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property autostartsetting() As String
            Get
                Return ResourceManager.GetString("autostartsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property autoupdateout() As String
            Get
                Return ResourceManager.GetString("autoupdateout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupdb() As String
            Get
                Return ResourceManager.GetString("backupdb", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupdberror() As String
            Get
                Return ResourceManager.GetString("backupdberror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backuperror() As String
            Get
                Return ResourceManager.GetString("backuperror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupfileerror() As String
            Get
                Return ResourceManager.GetString("backupfileerror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload1() As String
            Get
                Return ResourceManager.GetString("backupload1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload2() As String
            Get
                Return ResourceManager.GetString("backupload2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload3() As String
            Get
                Return ResourceManager.GetString("backupload3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload4() As String
            Get
                Return ResourceManager.GetString("backupload4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload5() As String
            Get
                Return ResourceManager.GetString("backupload5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload6() As String
            Get
                Return ResourceManager.GetString("backupload6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupload7() As String
            Get
                Return ResourceManager.GetString("backupload7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property backupread() As String
            Get
                Return ResourceManager.GetString("backupread", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property basicsettingcreate() As String
            Get
                Return ResourceManager.GetString("basicsettingcreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property BasisSetting() As String
            Get
                Return ResourceManager.GetString("BasisSetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bop1() As String
            Get
                Return ResourceManager.GetString("bop1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bop2() As String
            Get
                Return ResourceManager.GetString("bop2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property bop3() As String
            Get
                Return ResourceManager.GetString("bop3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boplistchoice() As String
            Get
                Return ResourceManager.GetString("boplistchoice", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boplistcreate() As String
            Get
                Return ResourceManager.GetString("boplistcreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boplistnoadd() As String
            Get
                Return ResourceManager.GetString("boplistnoadd", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property boplistnochoice() As String
            Get
                Return ResourceManager.GetString("boplistnochoice", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property cancel() As String
            Get
                Return ResourceManager.GetString("cancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property carfolderdeleteerror() As String
            Get
                Return ResourceManager.GetString("carfolderdeleteerror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property changeoptionen() As String
            Get
                Return ResourceManager.GetString("changeoptionen", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property changesetting() As String
            Get
                Return ResourceManager.GetString("changesetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property checkinternet() As String
            Get
                Return ResourceManager.GetString("checkinternet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property choiceimportfile() As String
            Get
                Return ResourceManager.GetString("choiceimportfile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ChoiceResult() As String
            Get
                Return ResourceManager.GetString("ChoiceResult", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property choicesetting() As String
            Get
                Return ResourceManager.GetString("choicesetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property choiseracetrack() As String
            Get
                Return ResourceManager.GetString("choiseracetrack", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum3Message_1() As String
            Get
                Return ResourceManager.GetString("Colum3Message_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum3Message_2() As String
            Get
                Return ResourceManager.GetString("Colum3Message_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum3Message_3() As String
            Get
                Return ResourceManager.GetString("Colum3Message_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum3Message_4() As String
            Get
                Return ResourceManager.GetString("Colum3Message_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum4Message_1() As String
            Get
                Return ResourceManager.GetString("Colum4Message_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum4Message_2() As String
            Get
                Return ResourceManager.GetString("Colum4Message_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum4Message_3() As String
            Get
                Return ResourceManager.GetString("Colum4Message_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum5Message_1() As String
            Get
                Return ResourceManager.GetString("Colum5Message_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum5Message_2() As String
            Get
                Return ResourceManager.GetString("Colum5Message_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum5Message_3() As String
            Get
                Return ResourceManager.GetString("Colum5Message_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum5Message_4() As String
            Get
                Return ResourceManager.GetString("Colum5Message_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum5Message_5() As String
            Get
                Return ResourceManager.GetString("Colum5Message_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum6Message_1() As String
            Get
                Return ResourceManager.GetString("Colum6Message_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum6Message_2() As String
            Get
                Return ResourceManager.GetString("Colum6Message_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Colum6Message_3() As String
            Get
                Return ResourceManager.GetString("Colum6Message_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property createbasicsetting() As String
            Get
                Return ResourceManager.GetString("createbasicsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Date1() As String
            Get
                Return ResourceManager.GetString("Date1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property date2() As String
            Get
                Return ResourceManager.GetString("date2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property date3() As String
            Get
                Return ResourceManager.GetString("date3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Datenchangednosave() As String
            Get
                Return ResourceManager.GetString("Datenchangednosave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dbcolumcountfail() As String
            Get
                Return ResourceManager.GetString("dbcolumcountfail", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBcolumCountOK() As String
            Get
                Return ResourceManager.GetString("DBcolumCountOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBcolumCountTestStart() As String
            Get
                Return ResourceManager.GetString("DBcolumCountTestStart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dbconvert() As String
            Get
                Return ResourceManager.GetString("dbconvert", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dbkomperror() As String
            Get
                Return ResourceManager.GetString("dbkomperror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property dbserviceok() As String
            Get
                Return ResourceManager.GetString("dbserviceok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTabelle() As String
            Get
                Return ResourceManager.GetString("DBTabelle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTableTestFinish() As String
            Get
                Return ResourceManager.GetString("DBTableTestFinish", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTableTestOK() As String
            Get
                Return ResourceManager.GetString("DBTableTestOK", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTabletestStart() As String
            Get
                Return ResourceManager.GetString("DBTabletestStart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTestFinish() As String
            Get
                Return ResourceManager.GetString("DBTestFinish", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBTestStart() As String
            Get
                Return ResourceManager.GetString("DBTestStart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate1() As String
            Get
                Return ResourceManager.GetString("DBUpdate1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate10() As String
            Get
                Return ResourceManager.GetString("DBUpdate10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate11() As String
            Get
                Return ResourceManager.GetString("DBUpdate11", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate2() As String
            Get
                Return ResourceManager.GetString("DBUpdate2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate3() As String
            Get
                Return ResourceManager.GetString("DBUpdate3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate4() As String
            Get
                Return ResourceManager.GetString("DBUpdate4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate5() As String
            Get
                Return ResourceManager.GetString("DBUpdate5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate6() As String
            Get
                Return ResourceManager.GetString("DBUpdate6", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate7() As String
            Get
                Return ResourceManager.GetString("DBUpdate7", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate8() As String
            Get
                Return ResourceManager.GetString("DBUpdate8", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property DBUpdate9() As String
            Get
                Return ResourceManager.GetString("DBUpdate9", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletdriver1() As String
            Get
                Return ResourceManager.GetString("deletdriver1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteautostartserverblock() As String
            Get
                Return ResourceManager.GetString("deleteautostartserverblock", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletebop1() As String
            Get
                Return ResourceManager.GetString("deletebop1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletebop2() As String
            Get
                Return ResourceManager.GetString("deletebop2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletebop3() As String
            Get
                Return ResourceManager.GetString("deletebop3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletebop4() As String
            Get
                Return ResourceManager.GetString("deletebop4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletebop5() As String
            Get
                Return ResourceManager.GetString("deletebop5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletedriver() As String
            Get
                Return ResourceManager.GetString("deletedriver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletedriver1() As String
            Get
                Return ResourceManager.GetString("deletedriver1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletedriver2() As String
            Get
                Return ResourceManager.GetString("deletedriver2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteentryandteams() As String
            Get
                Return ResourceManager.GetString("deleteentryandteams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletefilemessage_1() As String
            Get
                Return ResourceManager.GetString("deletefilemessage_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletefilemessage_2() As String
            Get
                Return ResourceManager.GetString("deletefilemessage_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletefilemessage_3() As String
            Get
                Return ResourceManager.GetString("deletefilemessage_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletefilemessage_4() As String
            Get
                Return ResourceManager.GetString("deletefilemessage_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletentrylist1() As String
            Get
                Return ResourceManager.GetString("deletentrylist1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletentrylist2() As String
            Get
                Return ResourceManager.GetString("deletentrylist2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletentrylist3() As String
            Get
                Return ResourceManager.GetString("deletentrylist3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletentrylist4() As String
            Get
                Return ResourceManager.GetString("deletentrylist4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteservers() As String
            Get
                Return ResourceManager.GetString("deleteservers", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteTeam1() As String
            Get
                Return ResourceManager.GetString("deleteTeam1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteTeam2() As String
            Get
                Return ResourceManager.GetString("deleteTeam2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteTeam3() As String
            Get
                Return ResourceManager.GetString("deleteTeam3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deleteTeam4() As String
            Get
                Return ResourceManager.GetString("deleteTeam4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletetimer() As String
            Get
                Return ResourceManager.GetString("deletetimer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property deletresults() As String
            Get
                Return ResourceManager.GetString("deletresults", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property driver() As String
            Get
                Return ResourceManager.GetString("driver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property driverlistsave() As String
            Get
                Return ResourceManager.GetString("driverlistsave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property drivernew() As String
            Get
                Return ResourceManager.GetString("drivernew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ElistCheckMessage_1() As String
            Get
                Return ResourceManager.GetString("ElistCheckMessage_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ElistTeamCheckMessage_1() As String
            Get
                Return ResourceManager.GetString("ElistTeamCheckMessage_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ElistTeamCheckMessage_2() As String
            Get
                Return ResourceManager.GetString("ElistTeamCheckMessage_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistchangedsave() As String
            Get
                Return ResourceManager.GetString("entrylistchangedsave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistchoice() As String
            Get
                Return ResourceManager.GetString("entrylistchoice", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistchoise() As String
            Get
                Return ResourceManager.GetString("entrylistchoise", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistcreate() As String
            Get
                Return ResourceManager.GetString("entrylistcreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistexist() As String
            Get
                Return ResourceManager.GetString("entrylistexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistimport() As String
            Get
                Return ResourceManager.GetString("entrylistimport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistname() As String
            Get
                Return ResourceManager.GetString("entrylistname", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistnoadd() As String
            Get
                Return ResourceManager.GetString("entrylistnoadd", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistnochoice() As String
            Get
                Return ResourceManager.GetString("entrylistnochoice", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistnochoicemessage() As String
            Get
                Return ResourceManager.GetString("entrylistnochoicemessage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property entrylistnochoicesave() As String
            Get
                Return ResourceManager.GetString("entrylistnochoicesave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errocode() As String
            Get
                Return ResourceManager.GetString("errocode", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property erroexist() As String
            Get
                Return ResourceManager.GetString("erroexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorcodepage() As String
            Get
                Return ResourceManager.GetString("errorcodepage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorcopy() As String
            Get
                Return ResourceManager.GetString("errorcopy", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errordataentry() As String
            Get
                Return ResourceManager.GetString("errordataentry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errordatecheck() As String
            Get
                Return ResourceManager.GetString("errordatecheck", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errordrivercreate() As String
            Get
                Return ResourceManager.GetString("errordrivercreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errordrivertable() As String
            Get
                Return ResourceManager.GetString("errordrivertable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorentrylistable() As String
            Get
                Return ResourceManager.GetString("errorentrylistable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorentrylistcreate() As String
            Get
                Return ResourceManager.GetString("errorentrylistcreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorevalu() As String
            Get
                Return ResourceManager.GetString("errorevalu", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorfindappversion() As String
            Get
                Return ResourceManager.GetString("errorfindappversion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errormessage() As String
            Get
                Return ResourceManager.GetString("errormessage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errornewupdate() As String
            Get
                Return ResourceManager.GetString("errornewupdate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errornoexist() As String
            Get
                Return ResourceManager.GetString("errornoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errornolistitems() As String
            Get
                Return ResourceManager.GetString("errornolistitems", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errornomark() As String
            Get
                Return ResourceManager.GetString("errornomark", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorprozedur() As String
            Get
                Return ResourceManager.GetString("errorprozedur", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errors() As String
            Get
                Return ResourceManager.GetString("errors", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorstartnumber() As String
            Get
                Return ResourceManager.GetString("errorstartnumber", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorteamcreate() As String
            Get
                Return ResourceManager.GetString("errorteamcreate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorteamsdrivertable() As String
            Get
                Return ResourceManager.GetString("errorteamsdrivertable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorteamstable() As String
            Get
                Return ResourceManager.GetString("errorteamstable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorteilnehmertabelle() As String
            Get
                Return ResourceManager.GetString("errorteilnehmertabelle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property errorversionread() As String
            Get
                Return ResourceManager.GetString("errorversionread", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventcheckmsgbox_1() As String
            Get
                Return ResourceManager.GetString("eventcheckmsgbox_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventcheckmsgbox_2() As String
            Get
                Return ResourceManager.GetString("eventcheckmsgbox_2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventcheckmsgbox_3() As String
            Get
                Return ResourceManager.GetString("eventcheckmsgbox_3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventcheckmsgbox_4() As String
            Get
                Return ResourceManager.GetString("eventcheckmsgbox_4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventcheckmsgbox_5() As String
            Get
                Return ResourceManager.GetString("eventcheckmsgbox_5", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventeditetftpstartno() As String
            Get
                Return ResourceManager.GetString("eventeditetftpstartno", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventlistedump() As String
            Get
                Return ResourceManager.GetString("eventlistedump", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventsedited() As String
            Get
                Return ResourceManager.GetString("eventsedited", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventseditetformnoclose() As String
            Get
                Return ResourceManager.GetString("eventseditetformnoclose", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventseditetnoserverstart() As String
            Get
                Return ResourceManager.GetString("eventseditetnoserverstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventseditetnosettingsave() As String
            Get
                Return ResourceManager.GetString("eventseditetnosettingsave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventsnosave() As String
            Get
                Return ResourceManager.GetString("eventsnosave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventstabledelete() As String
            Get
                Return ResourceManager.GetString("eventstabledelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property eventstablenodata() As String
            Get
                Return ResourceManager.GetString("eventstablenodata", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Expire() As String
            Get
                Return ResourceManager.GetString("Expire", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ExpireOn() As String
            Get
                Return ResourceManager.GetString("ExpireOn", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property FahrerCheckMessage_1() As String
            Get
                Return ResourceManager.GetString("FahrerCheckMessage_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fieldsempty() As String
            Get
                Return ResourceManager.GetString("fieldsempty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fieldsfill() As String
            Get
                Return ResourceManager.GetString("fieldsfill", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fileexistoverwrite() As String
            Get
                Return ResourceManager.GetString("fileexistoverwrite", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property fileimage() As String
            Get
                Return ResourceManager.GetString("fileimage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property filenoexist() As String
            Get
                Return ResourceManager.GetString("filenoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property filesecureon() As String
            Get
                Return ResourceManager.GetString("filesecureon", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property filesserveraccess() As String
            Get
                Return ResourceManager.GetString("filesserveraccess", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Foldernotexist() As String
            Get
                Return ResourceManager.GetString("Foldernotexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property formnoclose() As String
            Get
                Return ResourceManager.GetString("formnoclose", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property friday() As String
            Get
                Return ResourceManager.GetString("friday", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpcheckfiles() As String
            Get
                Return ResourceManager.GetString("ftpcheckfiles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpconnectends() As String
            Get
                Return ResourceManager.GetString("ftpconnectends", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpconnecterror() As String
            Get
                Return ResourceManager.GetString("ftpconnecterror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpconnectet() As String
            Get
                Return ResourceManager.GetString("ftpconnectet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdelleaderbordfiles() As String
            Get
                Return ResourceManager.GetString("ftpdelleaderbordfiles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdir() As String
            Get
                Return ResourceManager.GetString("ftpdir", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdirnoexist() As String
            Get
                Return ResourceManager.GetString("ftpdirnoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdirpcnoexist() As String
            Get
                Return ResourceManager.GetString("ftpdirpcnoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdirread() As String
            Get
                Return ResourceManager.GetString("ftpdirread", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdisconnectet() As String
            Get
                Return ResourceManager.GetString("ftpdisconnectet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdownlcancel() As String
            Get
                Return ResourceManager.GetString("ftpdownlcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdownlfile() As String
            Get
                Return ResourceManager.GetString("ftpdownlfile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpdownlprepared() As String
            Get
                Return ResourceManager.GetString("ftpdownlprepared", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpend() As String
            Get
                Return ResourceManager.GetString("ftpend", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfile() As String
            Get
                Return ResourceManager.GetString("ftpfile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfiledelete() As String
            Get
                Return ResourceManager.GetString("ftpfiledelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfiledeleteignored() As String
            Get
                Return ResourceManager.GetString("ftpfiledeleteignored", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfiledelsuccessfully() As String
            Get
                Return ResourceManager.GetString("ftpfiledelsuccessfully", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfileignored() As String
            Get
                Return ResourceManager.GetString("ftpfileignored", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfilesdeleterunning() As String
            Get
                Return ResourceManager.GetString("ftpfilesdeleterunning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfilesnumber() As String
            Get
                Return ResourceManager.GetString("ftpfilesnumber", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpfilesnumberdelete() As String
            Get
                Return ResourceManager.GetString("ftpfilesnumberdelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpinfo() As String
            Get
                Return ResourceManager.GetString("ftpinfo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpisconnectet() As String
            Get
                Return ResourceManager.GetString("ftpisconnectet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpprepardeletefiles() As String
            Get
                Return ResourceManager.GetString("ftpprepardeletefiles", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpproversion() As String
            Get
                Return ResourceManager.GetString("ftpproversion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpstartok() As String
            Get
                Return ResourceManager.GetString("ftpstartok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftptransfercancel() As String
            Get
                Return ResourceManager.GetString("ftptransfercancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftptransferrunning() As String
            Get
                Return ResourceManager.GetString("ftptransferrunning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpuploadcancel() As String
            Get
                Return ResourceManager.GetString("ftpuploadcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpuploadcarsdir() As String
            Get
                Return ResourceManager.GetString("ftpuploadcarsdir", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpuploadfailed() As String
            Get
                Return ResourceManager.GetString("ftpuploadfailed", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpuploadfrom() As String
            Get
                Return ResourceManager.GetString("ftpuploadfrom", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ftpuploadsuccessfully() As String
            Get
                Return ResourceManager.GetString("ftpuploadsuccessfully", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property functionout() As String
            Get
                Return ResourceManager.GetString("functionout", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property globpfadnoexist() As String
            Get
                Return ResourceManager.GetString("globpfadnoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property htmlsetting() As String
            Get
                Return ResourceManager.GetString("htmlsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importantsystemsetting() As String
            Get
                Return ResourceManager.GetString("importantsystemsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importdbv4() As String
            Get
                Return ResourceManager.GetString("importdbv4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importdbv4ok() As String
            Get
                Return ResourceManager.GetString("importdbv4ok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importentrylist() As String
            Get
                Return ResourceManager.GetString("importentrylist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importoptionenv4() As String
            Get
                Return ResourceManager.GetString("importoptionenv4", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property importoptionenv4ok() As String
            Get
                Return ResourceManager.GetString("importoptionenv4ok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ininoexist() As String
            Get
                Return ResourceManager.GetString("ininoexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IniReadError() As String
            Get
                Return ResourceManager.GetString("IniReadError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property IniSaveError() As String
            Get
                Return ResourceManager.GetString("IniSaveError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property jsonfileerror() As String
            Get
                Return ResourceManager.GetString("jsonfileerror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property jsonnofilename() As String
            Get
                Return ResourceManager.GetString("jsonnofilename", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Lapdry() As String
            Get
                Return ResourceManager.GetString("Lapdry", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Lapwet() As String
            Get
                Return ResourceManager.GetString("Lapwet", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property leaderboarderror() As String
            Get
                Return ResourceManager.GetString("leaderboarderror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property limitdriver() As String
            Get
                Return ResourceManager.GetString("limitdriver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property limitentrylist() As String
            Get
                Return ResourceManager.GetString("limitentrylist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property listselection() As String
            Get
                Return ResourceManager.GetString("listselection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzdriver1() As String
            Get
                Return ResourceManager.GetString("lizenzdriver1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzentrylist() As String
            Get
                Return ResourceManager.GetString("lizenzentrylist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzfor() As String
            Get
                Return ResourceManager.GetString("lizenzfor", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzpremiumtext() As String
            Get
                Return ResourceManager.GetString("lizenzpremiumtext", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzprotext() As String
            Get
                Return ResourceManager.GetString("lizenzprotext", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzteams1() As String
            Get
                Return ResourceManager.GetString("lizenzteams1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzteams2() As String
            Get
                Return ResourceManager.GetString("lizenzteams2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property lizenzteams3() As String
            Get
                Return ResourceManager.GetString("lizenzteams3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property loadbasicsetting() As String
            Get
                Return ResourceManager.GetString("loadbasicsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property loggingaktiv() As String
            Get
                Return ResourceManager.GetString("loggingaktiv", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maxdriver() As String
            Get
                Return ResourceManager.GetString("maxdriver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property maxteams() As String
            Get
                Return ResourceManager.GetString("maxteams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Me_No() As String
            Get
                Return ResourceManager.GetString("Me_No", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property Me_Yes() As String
            Get
                Return ResourceManager.GetString("Me_Yes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property messagemaxdriver() As String
            Get
                Return ResourceManager.GetString("messagemaxdriver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property messagemaxteams() As String
            Get
                Return ResourceManager.GetString("messagemaxteams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property msgServerTemplate() As String
            Get
                Return ResourceManager.GetString("msgServerTemplate", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mysuppotexpired() As String
            Get
                Return ResourceManager.GetString("mysuppotexpired", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property neverdeleteteams() As String
            Get
                Return ResourceManager.GetString("neverdeleteteams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property newversion() As String
            Get
                Return ResourceManager.GetString("newversion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property noaccserverexeftpstart() As String
            Get
                Return ResourceManager.GetString("noaccserverexeftpstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property noaccserverexeserverstart() As String
            Get
                Return ResourceManager.GetString("noaccserverexeserverstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nobasicsetting() As String
            Get
                Return ResourceManager.GetString("nobasicsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nodeletbasicsetting() As String
            Get
                Return ResourceManager.GetString("nodeletbasicsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nodeletesettingcomplete() As String
            Get
                Return ResourceManager.GetString("nodeletesettingcomplete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nofillallftpsave() As String
            Get
                Return ResourceManager.GetString("nofillallftpsave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nofillftpcancel() As String
            Get
                Return ResourceManager.GetString("nofillftpcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nolastsetting() As String
            Get
                Return ResourceManager.GetString("nolastsetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomarkdelete() As String
            Get
                Return ResourceManager.GetString("nomarkdelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nomarkfordelete() As String
            Get
                Return ResourceManager.GetString("nomarkfordelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nosetting() As String
            Get
                Return ResourceManager.GetString("nosetting", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property nosettingdir() As String
            Get
                Return ResourceManager.GetString("nosettingdir", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property noupdatefile() As String
            Get
                Return ResourceManager.GetString("noupdatefile", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property noweatheracc() As String
            Get
                Return ResourceManager.GetString("noweatheracc", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property noweatherdata() As String
            Get
                Return ResourceManager.GetString("noweatherdata", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property numbers_1to99() As String
            Get
                Return ResourceManager.GetString("numbers_1to99", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property numbers0to1() As String
            Get
                Return ResourceManager.GetString("numbers0to1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property numbers0to10() As String
            Get
                Return ResourceManager.GetString("numbers0to10", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property numbers0to100() As String
            Get
                Return ResourceManager.GetString("numbers0to100", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property optionennosave() As String
            Get
                Return ResourceManager.GetString("optionennosave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pathappnoempty() As String
            Get
                Return ResourceManager.GetString("pathappnoempty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pathappsettingnoempty() As String
            Get
                Return ResourceManager.GetString("pathappsettingnoempty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pathsavenothing() As String
            Get
                Return ResourceManager.GetString("pathsavenothing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pathsettingnoempty() As String
            Get
                Return ResourceManager.GetString("pathsettingnoempty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property practice() As String
            Get
                Return ResourceManager.GetString("practice", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property qualifying() As String
            Get
                Return ResourceManager.GetString("qualifying", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property race() As String
            Get
                Return ResourceManager.GetString("race", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property regdriver() As String
            Get
                Return ResourceManager.GetString("regdriver", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property regteams() As String
            Get
                Return ResourceManager.GetString("regteams", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ResetPIDAllServer() As String
            Get
                Return ResourceManager.GetString("ResetPIDAllServer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ResetPIDAllServerError() As String
            Get
                Return ResourceManager.GetString("ResetPIDAllServerError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ResetPIDAllServerFinish() As String
            Get
                Return ResourceManager.GetString("ResetPIDAllServerFinish", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property restart() As String
            Get
                Return ResourceManager.GetString("restart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property resultdeletcancel() As String
            Get
                Return ResourceManager.GetString("resultdeletcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property resultdeletok() As String
            Get
                Return ResourceManager.GetString("resultdeletok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property running() As String
            Get
                Return ResourceManager.GetString("running", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property saturday() As String
            Get
                Return ResourceManager.GetString("saturday", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property savecancel() As String
            Get
                Return ResourceManager.GetString("savecancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property saveok() As String
            Get
                Return ResourceManager.GetString("saveok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serialblacklist() As String
            Get
                Return ResourceManager.GetString("serialblacklist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serveraddtimer() As String
            Get
                Return ResourceManager.GetString("serveraddtimer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serverchangetimer() As String
            Get
                Return ResourceManager.GetString("serverchangetimer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serverdeletetimer() As String
            Get
                Return ResourceManager.GetString("serverdeletetimer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property servernoworkentrylist() As String
            Get
                Return ResourceManager.GetString("servernoworkentrylist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property ServerRunningCancel() As String
            Get
                Return ResourceManager.GetString("ServerRunningCancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serverstartcancel() As String
            Get
                Return ResourceManager.GetString("serverstartcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property serverstartok() As String
            Get
                Return ResourceManager.GetString("serverstartok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingbrak() As String
            Get
                Return ResourceManager.GetString("settingbrak", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingchangedcloseapp() As String
            Get
                Return ResourceManager.GetString("settingchangedcloseapp", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingchangedftpstart() As String
            Get
                Return ResourceManager.GetString("settingchangedftpstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingchangedserverstart() As String
            Get
                Return ResourceManager.GetString("settingchangedserverstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingcreatenew() As String
            Get
                Return ResourceManager.GetString("settingcreatenew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingdeletecanceled() As String
            Get
                Return ResourceManager.GetString("settingdeletecanceled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingdeleteok() As String
            Get
                Return ResourceManager.GetString("settingdeleteok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingdelincomplete() As String
            Get
                Return ResourceManager.GetString("settingdelincomplete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingexist() As String
            Get
                Return ResourceManager.GetString("settingexist", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingfilesserverclose() As String
            Get
                Return ResourceManager.GetString("settingfilesserverclose", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnamenoempty() As String
            Get
                Return ResourceManager.GetString("settingnamenoempty", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnoexport() As String
            Get
                Return ResourceManager.GetString("settingnoexport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnofind() As String
            Get
                Return ResourceManager.GetString("settingnofind", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnofindftpstart() As String
            Get
                Return ResourceManager.GetString("settingnofindftpstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnofindserverstart() As String
            Get
                Return ResourceManager.GetString("settingnofindserverstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnosave() As String
            Get
                Return ResourceManager.GetString("settingnosave", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingnosaveftpstart() As String
            Get
                Return ResourceManager.GetString("settingnosaveftpstart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingsacanceled() As String
            Get
                Return ResourceManager.GetString("settingsacanceled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingsaveok() As String
            Get
                Return ResourceManager.GetString("settingsaveok", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingsaveplease() As String
            Get
                Return ResourceManager.GetString("settingsaveplease", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property settingserverstartcancel() As String
            Get
                Return ResourceManager.GetString("settingserverstartcancel", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property steamiderror1() As String
            Get
                Return ResourceManager.GetString("steamiderror1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property steamiderror2() As String
            Get
                Return ResourceManager.GetString("steamiderror2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property steamidif() As String
            Get
                Return ResourceManager.GetString("steamidif", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property sunday() As String
            Get
                Return ResourceManager.GetString("sunday", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TeamCheckMessage_1() As String
            Get
                Return ResourceManager.GetString("TeamCheckMessage_1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property TrialVersion() As String
            Get
                Return ResourceManager.GetString("TrialVersion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property updateerror() As String
            Get
                Return ResourceManager.GetString("updateerror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property updatestart() As String
            Get
                Return ResourceManager.GetString("updatestart", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property useaktualversion() As String
            Get
                Return ResourceManager.GetString("useaktualversion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property useweahter1() As String
            Get
                Return ResourceManager.GetString("useweahter1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property useweahter2() As String
            Get
                Return ResourceManager.GetString("useweahter2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property versionlatest() As String
            Get
                Return ResourceManager.GetString("versionlatest", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property versionnew() As String
            Get
                Return ResourceManager.GetString("versionnew", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property waitingstarttime() As String
            Get
                Return ResourceManager.GetString("waitingstarttime", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property waittimechange() As String
            Get
                Return ResourceManager.GetString("waittimechange", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property warning() As String
            Get
                Return ResourceManager.GetString("warning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property warningpublicip() As String
            Get
                Return ResourceManager.GetString("warningpublicip", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
