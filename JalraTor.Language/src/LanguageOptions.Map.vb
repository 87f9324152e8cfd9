Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Map"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Route berechnen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Route berechnen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteCalculation As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteCancel As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Adresse anzeigen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Adresse anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_ShowMapAddress As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Route planen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Route planen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_ShowMapPlanRoute As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Als Bild speichern' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Als Bild speichern' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_ShowMapSave As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Schließen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Schließen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_ShowMapCancel As TextType


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteReplan As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abbrechen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteEdit As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Kd Hinzufügen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kd Hinzufügen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteEditAddCustomer As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Lf Hinzufügen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Lf Hinzufügen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteEditAddDelivery As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Entfernen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Entfernen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_RouteEditRemove As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Planen und bearbeiten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Planen und bearbeiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_PlanTourRoute As TextType


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Planen und bearbeiten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Planen und bearbeiten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Map_EditTour As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Kartenmaterial von OSM' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Kartenmaterial von OSM' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_OSMReference As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Mapnik' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Mapnik' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_TileServerMapnik As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'CycleMap' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'CycleMap' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_TileServerCycleMap As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'MapQuest' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'MapQuest' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_TileServerMapQuest As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Schnellste Strecke' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Schnellste Strecke' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RouteTypeFastest As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Kürzeste Strecke' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Kürzeste Strecke' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RouteTypeShortest As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Nur Karte' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Nur Karte' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RouteDisplayOnlyMap As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Inkl. Fahranweisungen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Inkl. Fahranweisungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RouteDisplayIncludeInstructions As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Automobil' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Automobil' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_VehicleCar As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Fahrrad' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Fahrrad' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_VehicleBike As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Fußgänger' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Fußgänger' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_VehicleFoot As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Bitte warten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Bitte warten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_MapStatePleaseWait As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Route wird berechnet' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Route wird berechnet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_MapStateCalculatingRoute As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Fehler bei der Routenberechnung' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Fehler bei der Routenberechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_MapStateErrorCalculatingRoute As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Ungültige Koordinaten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Ungültige Koordinaten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_MapStateInvalidCoordinates As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Keine oder ungültige Adresse angegeben' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Keine oder ungültige Adresse angegeben' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_MapStateNoOrInvalidAddress As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Geplante Route' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Geplante Route' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingSummary As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Gesamte Route' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Gesamte Route' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingSummaryComplete As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Geplante Route' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Geplante Route' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingSummaryPart As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Startpunkt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Startpunkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingStartPoint As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Zielpunkt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Zielpunkt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingFinishPoint As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Geradeaus auf' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Geradeaus auf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingContinueOn As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Geradeaus auf' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Geradeaus auf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingGoStraightAhead As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Links halten auf' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Links halten auf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingKeepSlightlyLeft As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Rechts halten auf' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Rechts halten auf' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingKeepSlightlyRight As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Links abbiegen in' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Links abbiegen in' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingTurnLeft As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Rechts abbiegen in' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Rechts abbiegen in' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingTurnRight As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Scharf links abbiegen in' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Scharf links abbiegen in' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingTurnSharpLeft As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Scharf rechts abbiegen in' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Scharf rechts abbiegen in' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingTurnSharpRight As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Umdrehen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Umdrehen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingTurnAround As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Die' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Die' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingRoundaboutBeforeExitNr As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Ausfahrt im Kreisverkehr nehmen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Ausfahrt im Kreisverkehr nehmen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingRoundaboutAfterExitNr As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Der Straße folgen' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Der Straße folgen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingFollowTheRoad As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Bestimme Koordinaten für Adresse' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Bestimme Koordinaten für Adresse' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingCalculatingAddress As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Fehler beim Errechnen der Koordinaten' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Fehler beim Errechnen der Koordinaten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingCalculatingAddressError As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingCalculatingFocus As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingCalculatingRouteCount As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für 'Bestimme Kartenfokus' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_RoutingCalculatingGetRoute As String

    ''' <summary>
    ''' Hier geben Sie den Filter für den Kartenexport ein.
    ''' </summary>
    <System.ComponentModel.Category("Map")>
    <System.ComponentModel.Description("Hier geben Sie den Filter für den Kartenexport ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property Other_Map_CaptureFileBoxFilter As String

#End Region


End Class
