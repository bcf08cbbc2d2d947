Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End If
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get

#If _MyType = "WindowsForms" Then
                   If Not addedHandler Then
                        SyncLock addedHandlerLockObject
                            If Not addedHandler Then
                                AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                                addedHandler = True
                            End If
                        End SyncLock
                    End If
#End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property venue_town_wedding() As String
            Get
                Return CType(Me("venue_town_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_town_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property venue_indooroutdoor_wedding() As String
            Get
                Return CType(Me("venue_indooroutdoor_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_indooroutdoor_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property venue_places_wedding() As String
            Get
                Return CType(Me("venue_places_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_places_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property venue_isdayfree_wedding() As String
            Get
                Return CType(Me("venue_isdayfree_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_isdayfree_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property venue_personincharge_wedding() As String
            Get
                Return CType(Me("venue_personincharge_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_personincharge_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property venue_website_wedding() As String
            Get
                Return CType(Me("venue_website_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("venue_website_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_song_entering_wedding() As String
            Get
                Return CType(Me("music_song_entering_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_song_entering_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_music_system_wedding() As String
            Get
                Return CType(Me("music_music_system_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_music_system_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_song_cutting_cake_wedding() As String
            Get
                Return CType(Me("music_song_cutting_cake_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_song_cutting_cake_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_song_openingfloor_wedding() As String
            Get
                Return CType(Me("music_song_openingfloor_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_song_openingfloor_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_song_exiting_wedding() As String
            Get
                Return CType(Me("music_song_exiting_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_song_exiting_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_whoisincharge_wedding() As String
            Get
                Return CType(Me("music_whoisincharge_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_whoisincharge_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_status_wedding() As String
            Get
                Return CType(Me("music_status_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_status_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_bywhen_wedding() As String
            Get
                Return CType(Me("music_bywhen_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_bywhen_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_firstreviewdate_wedding() As String
            Get
                Return CType(Me("music_firstreviewdate_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_firstreviewdate_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_final_reviewdate_wedding() As String
            Get
                Return CType(Me("music_final_reviewdate_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_final_reviewdate_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property music_website_wedding() As String
            Get
                Return CType(Me("music_website_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("music_website_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property stationery_printingcards_wedding() As String
            Get
                Return CType(Me("stationery_printingcards_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("stationery_printingcards_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property stationery_distributingcards_wedding() As String
            Get
                Return CType(Me("stationery_distributingcards_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("stationery_distributingcards_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property stationery_programofevents_wedding() As String
            Get
                Return CType(Me("stationery_programofevents_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("stationery_programofevents_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property stationery_website_wedding() As String
            Get
                Return CType(Me("stationery_website_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("stationery_website_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_filming() As String
            Get
                Return CType(Me("filming_filming"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_filming") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_details() As String
            Get
                Return CType(Me("filming_details"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_videographer() As String
            Get
                Return CType(Me("filming_videographer"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_videographer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_photographer() As String
            Get
                Return CType(Me("filming_photographer"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_photographer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_buyfilms() As String
            Get
                Return CType(Me("filming_buyfilms"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_buyfilms") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_status() As String
            Get
                Return CType(Me("filming_status"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_status") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_additional_cameras() As String
            Get
                Return CType(Me("filming_additional_cameras"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_additional_cameras") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_website() As String
            Get
                Return CType(Me("filming_website"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_website") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property filming_bywhen() As String
            Get
                Return CType(Me("filming_bywhen"), String)
            End Get
            Set(ByVal value As String)
                Me("filming_bywhen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_bridegroom() As String
            Get
                Return CType(Me("transport_bridegroom"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_bridegroom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_bridalparty() As String
            Get
                Return CType(Me("transport_bridalparty"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_bridalparty") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_parents() As String
            Get
                Return CType(Me("transport_parents"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_parents") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_otherrelatives() As String
            Get
                Return CType(Me("transport_otherrelatives"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_otherrelatives") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_fuelforcar() As String
            Get
                Return CType(Me("transport_fuelforcar"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_fuelforcar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_decorationforcar() As String
            Get
                Return CType(Me("transport_decorationforcar"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_decorationforcar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_whoincharge_of_transport() As String
            Get
                Return CType(Me("transport_whoincharge_of_transport"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_whoincharge_of_transport") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_status() As String
            Get
                Return CType(Me("transport_status"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_status") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_bywhen() As String
            Get
                Return CType(Me("transport_bywhen"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_bywhen") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_first_reviewdate() As String
            Get
                Return CType(Me("transport_first_reviewdate"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_first_reviewdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_final_reviewdate() As String
            Get
                Return CType(Me("transport_final_reviewdate"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_final_reviewdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property transport_website() As String
            Get
                Return CType(Me("transport_website"), String)
            End Get
            Set(ByVal value As String)
                Me("transport_website") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property open_event_type() As String
            Get
                Return CType(Me("open_event_type"), String)
            End Get
            Set(ByVal value As String)
                Me("open_event_type") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property open_event_name() As String
            Get
                Return CType(Me("open_event_name"), String)
            End Get
            Set(ByVal value As String)
                Me("open_event_name") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property open_event_date() As Date
            Get
                Return CType(Me("open_event_date"), Date)
            End Get
            Set(ByVal value As Date)
                Me("open_event_date") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property open_event_venue() As String
            Get
                Return CType(Me("open_event_venue"), String)
            End Get
            Set(ByVal value As String)
                Me("open_event_venue") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property band_bridesring() As String
            Get
                Return CType(Me("band_bridesring"), String)
            End Get
            Set(ByVal value As String)
                Me("band_bridesring") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property band_groomsring() As String
            Get
                Return CType(Me("band_groomsring"), String)
            End Get
            Set(ByVal value As String)
                Me("band_groomsring") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property band_wheretobuy() As String
            Get
                Return CType(Me("band_wheretobuy"), String)
            End Get
            Set(ByVal value As String)
                Me("band_wheretobuy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property band_setdaytobuy() As Date
            Get
                Return CType(Me("band_setdaytobuy"), Date)
            End Get
            Set(ByVal value As Date)
                Me("band_setdaytobuy") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property band_comment() As String
            Get
                Return CType(Me("band_comment"), String)
            End Get
            Set(ByVal value As String)
                Me("band_comment") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property band_alarmnotify() As Boolean
            Get
                Return CType(Me("band_alarmnotify"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("band_alarmnotify") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property band_website_wedding() As String
            Get
                Return CType(Me("band_website_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("band_website_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_guln() As String
            Get
                Return CType(Me("attire_guln"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_guln") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_veil() As String
            Get
                Return CType(Me("attire_veil"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_veil") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_groomaccessories() As String
            Get
                Return CType(Me("attire_groomaccessories"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_groomaccessories") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_bestmens() As String
            Get
                Return CType(Me("attire_bestmens"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_bestmens") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_girlslineup() As String
            Get
                Return CType(Me("attire_girlslineup"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_girlslineup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_boyslineup() As String
            Get
                Return CType(Me("attire_boyslineup"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_boyslineup") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_details() As String
            Get
                Return CType(Me("attire_details"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_details") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_personincharge() As String
            Get
                Return CType(Me("attire_personincharge"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_personincharge") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_firstreviewdate() As String
            Get
                Return CType(Me("attire_firstreviewdate"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_firstreviewdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_secondreviewdate() As String
            Get
                Return CType(Me("attire_secondreviewdate"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_secondreviewdate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_bridalshops() As String
            Get
                Return CType(Me("attire_bridalshops"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_bridalshops") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_contactsatbridalshops() As String
            Get
                Return CType(Me("attire_contactsatbridalshops"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_contactsatbridalshops") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_website_wedding() As String
            Get
                Return CType(Me("attire_website_wedding"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_website_wedding") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property attire_groomssuit() As String
            Get
                Return CType(Me("attire_groomssuit"), String)
            End Get
            Set(ByVal value As String)
                Me("attire_groomssuit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property counselling_folderlocation() As String
            Get
                Return CType(Me("counselling_folderlocation"), String)
            End Get
            Set(ByVal value As String)
                Me("counselling_folderlocation") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property counselling_website() As String
            Get
                Return CType(Me("counselling_website"), String)
            End Get
            Set(ByVal value As String)
                Me("counselling_website") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.EasyPlanner.My.MySettings
            Get
                Return Global.EasyPlanner.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
