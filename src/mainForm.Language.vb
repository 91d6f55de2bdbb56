Partial Public Class mainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The value is an index: 0 German, 1 English, 2 French, 3 Dutch, 4 Italian, the same order as
    ''' the entries of SpracheBox. Besides the main form, this also sets texts on the settings form,
    ''' the status form, the about form and the splash info. It also sets the links, error messages
    ''' and weather condition list that other code reads from fields.
    ''' </summary>
    Public Sub setsprache(ByVal sprache As Integer)

        ' lege die Sprache fest und passe alle Texte an

        Settingmenu.SpracheBox.SelectedIndex = sprache

        ' The five blocks are separate If statements, not ElseIf. Since each tests a different
        ' value, at most one of them runs. Every block must assign the same set of members,
        ' otherwise switching languages leaves any member it skips in the previous language.
        If sprache = 0 Then
            ' First text assignment of the German block. SpracheBox.SelectedIndex was already set
            ' above, so any handler of that box's selection change runs while every caption still
            ' shows the previous language. No main form label set from here down to ButtonSenden
            ' is read back later in this method, so these captions can be edited without touching
            ' the copies after the blocks.
            WetterlageLabel.Text = "Wetterlage:"
            TempLabel.Text = "Temperatur:"
            HumLabel.Text = "Luftfeuchtigkeit:"
            Barolabel.Text = "Luftdruck:"
            WindLabel.Text = "Windgeschwindigkeit:"
            BoenLabel.Text = "Windspitzen:"
            WinddirLabel.Text = "Windrichtung:"
            RegenLabel.Text = "Niederschlag:"
            WarntextLabel.Text = "Warntext:"
            Schneelabel.Text = "Schneehöhe:"
            ' ReloadLabel is set in every block even where two languages share a caption. English
            ' and French both assign the same word, so a switch between those two leaves it
            ' looking unchanged, but a switch from German or Dutch still needs the assignment.
            ReloadLabel.Text = "Sendesperre"
            ' The status bar caption keeps the same three leading spaces in all five blocks, so
            ' its position in the status strip stays the same after a switch.
            ToolStripStatusLabel1.Text = "   Status:"
            ButtonSenden.Text = "senden"

            ' WindrichtBox must already hold at least eight items. Assigning Items(i) replaces an
            ' existing entry and throws ArgumentOutOfRangeException past the end. The index is the
            ' direction, clockwise from north in 45 degree steps: 0 north, 2 east, 4 south, 6
            ' west. Only the letters change with the language.
            WindrichtBox.Items(0) = "N"
            ' Index 1 is northeast. The German letters spell east with O, so "NO" here means
            ' northeast, while the same two letters at index 7 in the French and Italian lists
            ' mean northwest.
            WindrichtBox.Items(1) = "NO"
            WindrichtBox.Items(2) = "O"
            WindrichtBox.Items(3) = "SO"
            WindrichtBox.Items(4) = "S"
            WindrichtBox.Items(5) = "SW"
            WindrichtBox.Items(6) = "W"
            WindrichtBox.Items(7) = "NW"
            ' Main menu captions. Every menu item set in this group and in the web submenu further
            ' down is mirrored to the status form after the blocks, so a caption changed here
            ' reaches both menus without further edits.
            EinstellungenToolStripMenuItem.Text = "Einstellungen"
            UeberToolStripMenuItem.Text = "Info"
            BeendenToolStripMenuItem.Text = "Beenden"
            DateiToolStripMenuItem.Text = "Datei"
            HilfeToolStripMenuItem.Text = "Hilfe"
            HilfeToolStripMenuItem1.Text = "Hilfe Forum"
            MeldenToolStripMenuItem.Text = "Wetter melden"
            ExtrasToolStripMenuItem.Text = "Extras"
            ' Status reads the same in German, English and Dutch, but French and Italian use other
            ' words. Each block must still assign it, or a switch away from French or Italian
            ' would keep their caption.
            StatusToolStripMenuItem.Text = "Status"

            ' Items(0) to Items(4) name the languages in the order of the sprache values, written
            ' in the current language. The box must already contain five entries, since assigning
            ' past the end throws.
            Settingmenu.SpracheBox.Items(0) = "Deutsch"
            Settingmenu.SpracheBox.Items(1) = "Englisch"
            Settingmenu.SpracheBox.Items(2) = "Französisch"
            Settingmenu.SpracheBox.Items(3) = "Niederländisch"
            Settingmenu.SpracheBox.Items(4) = "Italienisch"
            ' Captions on the settings form. TitelLabel is read after the blocks and copied to the
            ' status form's TitelLabel, so its wording appears on both forms.
            Settingmenu.pruefenButton.Text = "prüfen"
            Settingmenu.TitelLabel.Text = "RENNOVAN Konto"
            Settingmenu.PasswordLabel.Text = "Passwort"
            Settingmenu.UsernameLabel.Text = "Benutzername"
            Settingmenu.SpracheLabel.Text = "Sprache"
            Settingmenu.EinheitLabel.Text = "Einheit"
            Settingmenu.StationLabel.Text = "Stationsort"
            Settingmenu.Cancel.Text = "Abbruch"
            Settingmenu.aenderLinkLabel.Text = "RENNOVAN Einstellungen ändern"

            ' Captions of the data upload section on the settings form. WDenableLable is the
            ' member's own spelling as declared on that form and has to be written that way
            ' wherever it is assigned.
            Settingmenu.WDPfadLabel.Text = "Datendatei"
            Settingmenu.WDenableLable.Text = "Weather Link Datenupload einschalten"
            Settingmenu.WDuploadintminutesLabel.Text = "Minuten"
            Settingmenu.WDLabel.Text = "DAVIS Weather Link upload:"
            Settingmenu.UploadintervallLabel.Text = "Uploadinterval"

            ' changeurl, Locklink and Helplink are set in every block. Each block's Helplink
            ' points at its own forum topic.
            changeurl = "http://www.weathernet.example/de/benutzer.php"
            ' statustext is the same string as ToolStripStatusLabel1 above, including the three
            ' leading spaces. Keep the two identical in every block.
            statustext = "   Status:"
            ' manualinput and statustext are fields rather than control texts, so nothing on
            ' screen changes when they are assigned. Code that reads them after this call gets the
            ' new language, while anything that stored the earlier string keeps it.
            manualinput = "manuelle Meldung"

            ' Each number must stand for the same failure in every language: 1 wrong username or
            ' password, 2 decryption, 3 reading the settings file, 4 encryption, 5 connection.
            Fehlertext1 = "Benutzername oder Passwort Fehler"
            ' The German texts for 2 and 4 differ only in the prefix Ent- versus Ver-, so when
            ' editing check each against the numbering above: 2 is the decryption failure, 4 the
            ' encryption failure.
            Fehlertext2 = "Entschlüsselung nicht erfolgreich!"
            Fehlertext3 = "Fehler beim Lesen der Einstellungsdatei"
            Fehlertext4 = "Verschlüsselung nicht erfolgreich!"
            Fehlertext5 = "Verbindung zu RENNOVAN fehlgeschlagen!"

            ' wetter is replaced by a new array, not changed in place, so anything that copied
            ' entries from the previous array keeps the old language. The position is the
            ' condition, and all five lists must line up: 26 entries, with index 0 an empty string
            ' and 1 to 25 the conditions. For example, wetter(19) is "Gewitter" here and
            ' "thunderstorm" in the English list. A new condition has to go at the same index in
            ' every language.
            wetter = {"", "wolkenlos", "heiter", "wechs. bewölkt", "bewölkt", "stark bewölkt", "bedeckt", "Nebel", "Regenschauer", "st. Regensch.", "l. Regen", "Regen", "st. Regen", "l. Schneefall", "Schneefall", "l. Schneesch.", "Schneeschauer", "Schneeregen", "Hagel", "Gewitter", "Sturm", "Eisregen", "Warnung", "Nieselregen", "st. Schneefall", "st. Schneesch."}

            ' aboutmainLabel is the only text this method sets on the about form.
            aboutForm.aboutmainLabel.Text = "Wettermeldesoftware für RENNOVAN Wettermessnetz"

            ' UpgradeLinkLabel's text is reused for the splash info at the end of this method, so
            ' its wording has to fit there as well.
            statusForm.UpgradeLabel.Text = "sie verwenden die neueste Version"
            statusForm.UpgradeLinkLabel.Text = "ihre Version ist veraltet - neue Version herunterladen"

            ' Admin1Label to Admin9Label name the measured values in a fixed order: 1 temperature,
            ' 2 humidity, 3 air pressure, 4 wind speed, 5 precipitation, 6 weather report, 7 solar
            ' radiation or brightness, 8 UV index, 9 snow height. Every language must keep that
            ' order.
            statusForm.Admin1Label.Text = "Temperatur"
            statusForm.Admin2Label.Text = "Luftfeuchtigkeit"
            statusForm.Admin3Label.Text = "Luftdruck"
            statusForm.Admin4Label.Text = "Windgeschwindigkeit"

            statusForm.Admin5Label.Text = "Niederschlag"
            statusForm.Admin6Label.Text = "Wettermeldung"
            statusForm.Admin7Label.Text = "Solarstrahlung/ Helligkeit"
            statusForm.Admin8Label.Text = "UV Index"
            statusForm.Admin9Label.Text = "Schneehöhe"
            ' VersionLabel reads "Version" in German, English and French, but Dutch and Italian
            ' use other spellings, so every block has to set it.
            statusForm.VersionLabel.Text = "Version"
            statusForm.VerbindungLabel.Text = "Verbindung zu RENNOVAN"
            ' Read after the blocks and copied into RennovanTransferLabel on the same status form,
            ' so both labels end up with this string, "Letzte Übertragung:" in German.
            statusForm.MyawekasTransferLabel.Text = "Letzte Übertragung:"
            ' Copied after the blocks into the settings form's SoftwareLabel, which no language
            ' block sets directly.
            statusForm.SoftwareLabel.Text = "Software:"
            statusForm.KontoaktivLabel.Text = "Konto aktiv"
            statusForm.AdminLockTitleLabel.Text = "Administrative Sperrung der Werteübernahme"
            statusForm.InfoLinkLabel.Text = "weitere Informationen"
            statusForm.closeButton.Text = "schließen"

            ' Locklink and Helplink only receive strings here, and nothing in this method opens
            ' them, so whatever uses them picks up the new language on its next read.
            Locklink = "http://www.weathernet.example/de/locking.php"
            Helplink = "http://www.weathernet.example/forum/viewtopic.php?t=3833"
            ' webland is the same two-letter code as the path segment of changeurl and Locklink in
            ' this block. A new language needs all three set to the same code.
            webland = "de"
            ' WebToolStripMenuItem has the same caption in German, English, Dutch and Italian and
            ' a different one only in French. Every block still has to set it, or a switch away
            ' from French keeps the French caption.
            WebToolStripMenuItem.Text = "RENNOVAN Web"
            UebersichtToolStripMenuItem.Text = "Übersicht"
            InstrumentToolStripMenuItem.Text = "Instrumenenseite"
            TemperaturToolStripMenuItem.Text = "Temperatur"
            WindToolStripMenuItem.Text = "Wind"
            LuftdruckToolStripMenuItem.Text = "Luftdruck"
            NiederschlagToolStripMenuItem.Text = "Niederschlag"
            SonneToolStripMenuItem.Text = "Sonne"
            SchneeToolStripMenuItem.Text = "Schnee"

            ' Assigned here, but copied to the status form only as the last step of the method,
            ' after the splash text.
            UnterstuetzenToolStripMenuItem.Text = "RENNOVAN unterstützen"

        End If

        ' English block, sprache 1. A member added to the German block needs a line here and in
        ' the other three blocks. The copies after the blocks only mirror what a block set and
        ' never supply a missing text.
        If sprache = 1 Then

            WetterlageLabel.Text = "Weather condition:"
            TempLabel.Text = "Temperature:"
            HumLabel.Text = "Humidity:"
            Barolabel.Text = "Air Pressure:"
            WindLabel.Text = "Windspeed:"
            BoenLabel.Text = "Gust:"

            WinddirLabel.Text = "Wind Direction:"
            RegenLabel.Text = "Precipitation:"
            WarntextLabel.Text = "Warning:"
            Schneelabel.Text = "Snow height:"
            ReloadLabel.Text = "Reloadlock"
            ToolStripStatusLabel1.Text = "   Status:"
            ButtonSenden.Text = "send"

            ' Same index order as the German list: only the letters differ, with "E" for east in
            ' place of "O".
            WindrichtBox.Items(0) = "N"
            WindrichtBox.Items(1) = "NE"
            WindrichtBox.Items(2) = "E"
            WindrichtBox.Items(3) = "SE"
            WindrichtBox.Items(4) = "S"
            WindrichtBox.Items(5) = "SW"
            WindrichtBox.Items(6) = "W"
            WindrichtBox.Items(7) = "NW"
            EinstellungenToolStripMenuItem.Text = "Settings"
            UeberToolStripMenuItem.Text = "About"
            BeendenToolStripMenuItem.Text = "Exit"
            DateiToolStripMenuItem.Text = "File"
            HilfeToolStripMenuItem.Text = "Help"
            HilfeToolStripMenuItem1.Text = "Help Forum"
            MeldenToolStripMenuItem.Text = "Report Weather"
            ExtrasToolStripMenuItem.Text = "Tools"
            StatusToolStripMenuItem.Text = "Status"

            ' Language names in English. The index order is unchanged, so Items(3) still stands
            ' for sprache 3 whichever language names the entries.
            Settingmenu.SpracheBox.Items(0) = "German"
            Settingmenu.SpracheBox.Items(1) = "English"
            Settingmenu.SpracheBox.Items(2) = "French"
            Settingmenu.SpracheBox.Items(3) = "Dutch"
            Settingmenu.SpracheBox.Items(4) = "Italian"
            Settingmenu.pruefenButton.Text = "check"
            Settingmenu.TitelLabel.Text = "RENNOVAN Account"
            Settingmenu.PasswordLabel.Text = "Password"
            Settingmenu.UsernameLabel.Text = "Username"
            Settingmenu.SpracheLabel.Text = "Language"
            Settingmenu.EinheitLabel.Text = "Unit"
            Settingmenu.StationLabel.Text = "Location"
            Settingmenu.Cancel.Text = "Cancel"

            Settingmenu.aenderLinkLabel.Text = "Change your RENNOVAN settings"

            Settingmenu.WDPfadLabel.Text = "Data file"
            Settingmenu.WDenableLable.Text = "Enable Weather Link data upload"
            Settingmenu.WDuploadintminutesLabel.Text = "Minutes"
            Settingmenu.WDLabel.Text = "DAVIS Weather Link upload:"
            Settingmenu.UploadintervallLabel.Text = "Upload interval"


            changeurl = "http://www.weathernet.example/en/benutzer.php"
            statustext = "   Status:"

            manualinput = "manual input"

            Fehlertext1 = "Invalid username or password"
            Fehlertext2 = "Decryption error!"
            Fehlertext3 = "Error reading settingfile"
            Fehlertext4 = "Encryption error!"
            Fehlertext5 = "Can't connect to RENNOVAN!"


            ' Same 26 positions as the German list. wetter(7) is fog in both, wetter(17) is sleet
            ' against "Schneeregen", and wetter(23) is drizzle against "Nieselregen". Index 0
            ' stays empty here as well.
            wetter = {"", "clear", "sunny sky", "partly cloudy", "cloudy", "heavy cloudy", "overcast sky", "fog", "rain showers", "heavy rain sh.", "light rain", "rain", "heavy rain", "light snow", "snow", "light snow sh.", "snow showers", "sleet", "hail", "thunderstorm", "storm", "freezing rain", "warning", "drizzle", "heavy snow", "heavy snow sh."}

            aboutForm.aboutmainLabel.Text = "Weatherreportsoftware for RENNOVAN weather network"

            ' Both upgrade texts are set in every block. Which of the two the status form shows is
            ' not decided in this method.
            statusForm.UpgradeLabel.Text = "you already have the newest version"
            statusForm.UpgradeLinkLabel.Text = "You are using an old version - download latest version now"
            statusForm.Admin1Label.Text = "Temperature"
            statusForm.Admin2Label.Text = "Humidity"
            statusForm.Admin3Label.Text = "Air Pressure"
            statusForm.Admin4Label.Text = "Windspeed"

            statusForm.Admin5Label.Text = "Precipitation"
            statusForm.Admin6Label.Text = "Weather reporting"
            statusForm.Admin7Label.Text = "Solar radiation/ brightness"
            statusForm.Admin8Label.Text = "UV Index"
            statusForm.Admin9Label.Text = "Snow height"
            statusForm.VersionLabel.Text = "Version"
            statusForm.VerbindungLabel.Text = "Connection to RENNOVAN"
            statusForm.MyawekasTransferLabel.Text = "Last transfer:"
            statusForm.SoftwareLabel.Text = "Software:"
            statusForm.KontoaktivLabel.Text = "Account active"
            statusForm.AdminLockTitleLabel.Text = "Administrative locking for data transmission"
            statusForm.InfoLinkLabel.Text = "further information"
            statusForm.closeButton.Text = "close"

            Locklink = "http://www.weathernet.example/en/locking.php"
            Helplink = "http://www.weathernet.example/forum/viewtopic.php?t=3881"
            webland = "en"

            WebToolStripMenuItem.Text = "RENNOVAN Web"
            UebersichtToolStripMenuItem.Text = "Weather overview"
            InstrumentToolStripMenuItem.Text = "Instrument panel"
            TemperaturToolStripMenuItem.Text = "Temperature"
            WindToolStripMenuItem.Text = "Wind"
            LuftdruckToolStripMenuItem.Text = "Air Pressure"
            NiederschlagToolStripMenuItem.Text = "Precipitation"
            SonneToolStripMenuItem.Text = "Sun"
            SchneeToolStripMenuItem.Text = "Snow"

            UnterstuetzenToolStripMenuItem.Text = "Donations to RENNOVAN"

        End If

        ' French block, sprache 2. Here the menu captions come after the error texts instead of
        ' next to the labels. Order inside a block has no effect, because no assignment in a block
        ' reads a value that another assignment in it sets.
        If sprache = 2 Then
            WetterlageLabel.Text = "Temps actuel:"
            TempLabel.Text = "Température:"
            HumLabel.Text = "Humidité:"
            Barolabel.Text = "Pression:"
            WindLabel.Text = "Vitesse du vent:"
            BoenLabel.Text = "Rafale:"

            WinddirLabel.Text = "Direction du vent:"
            RegenLabel.Text = "Précipitation:"
            WarntextLabel.Text = "Alerte:"
            Schneelabel.Text = "Hauteur de neige:"
            ReloadLabel.Text = "Reloadlock"
            ToolStripStatusLabel1.Text = "   Etat:"
            ButtonSenden.Text = "Envoyer"

            ' Here "O" at index 6 is west and "NO" at index 7 is northwest. In the German and
            ' Dutch lists "O" is east, at index 2, so code reading this box has to go by the
            ' index, not by the item text.
            WindrichtBox.Items(0) = "N"
            WindrichtBox.Items(1) = "NE"
            WindrichtBox.Items(2) = "E"
            WindrichtBox.Items(3) = "SE"
            WindrichtBox.Items(4) = "S"
            WindrichtBox.Items(5) = "SO"
            WindrichtBox.Items(6) = "O"
            WindrichtBox.Items(7) = "NO"

            ' French language names. The entry at index 3 selects sprache 3 however it is
            ' captioned, because its position, not its caption, maps to the language.
            Settingmenu.SpracheBox.Items(0) = "Allemand"
            Settingmenu.SpracheBox.Items(1) = "Anglais"
            Settingmenu.SpracheBox.Items(2) = "Français"

            Settingmenu.SpracheBox.Items(3) = "Dutch"
            Settingmenu.SpracheBox.Items(4) = "Italien"
            Settingmenu.pruefenButton.Text = "Vérification"
            Settingmenu.TitelLabel.Text = "RENNOVAN Compte"
            Settingmenu.PasswordLabel.Text = "Mot de passe"
            Settingmenu.UsernameLabel.Text = "Nom d’utilisateur"
            Settingmenu.SpracheLabel.Text = "Langue"
            Settingmenu.EinheitLabel.Text = "Unité"
            Settingmenu.StationLabel.Text = "Lieu"
            Settingmenu.Cancel.Text = "Annuler"

            Settingmenu.aenderLinkLabel.Text = "Changer vos paramètres d’RENNOVAN"

            Settingmenu.WDPfadLabel.Text = "Fichier de données"
            Settingmenu.WDenableLable.Text = "Données Weatherlink télécharger Switch"
            Settingmenu.WDuploadintminutesLabel.Text = "Procès-verbal"
            Settingmenu.WDLabel.Text = "DAVIS Weather Link télécharger:"
            Settingmenu.UploadintervallLabel.Text = "Envoyer intervalle"


            changeurl = "http://www.weathernet.example/fr/benutzer.php"
            statustext = "   Etat:"
            manualinput = "Saisie manuelle"

            Fehlertext1 = "Nom d’utilisateur ou mot de passe invalide"
            Fehlertext2 = "Erreur de décryptage!"
            Fehlertext3 = "Erreur de lecture des paramètres du fichier"
            Fehlertext4 = "Erreur de cryptage!"
            Fehlertext5 = "Impossible de se connecter à RENNOVAN!"

            ' Main menu captions, set later in this block than in the German and English ones.
            ' They are still in place before the copies after the blocks read them.
            EinstellungenToolStripMenuItem.Text = "Paramètres"
            UeberToolStripMenuItem.Text = "A propos"
            BeendenToolStripMenuItem.Text = "Quitter"
            DateiToolStripMenuItem.Text = "Fichier"
            HilfeToolStripMenuItem.Text = "Aide"
            HilfeToolStripMenuItem1.Text = "Aide du Forum"
            MeldenToolStripMenuItem.Text = "Reporter le temps actuel"
            ExtrasToolStripMenuItem.Text = "Outils"
            StatusToolStripMenuItem.Text = "Etat"

            ' Still 26 entries, even though the French phrases run longer. Index 15 is light snow
            ' showers, as "l. Schneesch." is in German, and index 22 is the warning entry,
            ' "alerte" here.
            wetter = {"", "clair", "ensoleillé", "partiellement nuageux", "nuageux", "très nuageux", "couvert", "brouillard", "averse", "très forte averse", "pluie légère", "pluie", "forte pluie", "neige faible", "neige", "légère averse de neige", "averse de neige", "grésil", "grêle", "orage", "tempête", "pluie givrante", "alerte", "bruine", "neige très forte", "très forte averse de neige"}

            aboutForm.aboutmainLabel.Text = "Logiciel de report d’observations pour le réseau météorologique d’RENNOVAN"
            statusForm.UpgradeLabel.Text = "vous avez déjà la nouvelle version"
            statusForm.UpgradeLinkLabel.Text = "vous utilisez une ancienne version - télécharger la nouvelle version maintenant"
            statusForm.Admin1Label.Text = "Température"
            statusForm.Admin2Label.Text = "Humidité"
            statusForm.Admin3Label.Text = "Pression"
            statusForm.Admin4Label.Text = "Vitesse du vent"
            statusForm.Admin5Label.Text = "Précipitation"
            statusForm.Admin6Label.Text = "Temps actuel"
            statusForm.Admin7Label.Text = "Ensoleillement/ Luminosité"
            statusForm.Admin8Label.Text = "Index UV"
            statusForm.Admin9Label.Text = "Hauteur de neige"
            statusForm.VersionLabel.Text = "Version"
            statusForm.VerbindungLabel.Text = "Connexion à RENNOVAN"
            statusForm.MyawekasTransferLabel.Text = "Dernier transfert:"
            statusForm.SoftwareLabel.Text = "Logiciel:"
            statusForm.KontoaktivLabel.Text = "Compte actif"
            statusForm.AdminLockTitleLabel.Text = "Blocage administratif de la transmission des données"
            statusForm.InfoLinkLabel.Text = "plus d'information"
            statusForm.closeButton.Text = "fermer"

            Locklink = "http://www.weathernet.example/fr/locking.php"
            Helplink = "http://www.weathernet.example/forum/viewtopic.php?t=3907"
            webland = "fr"
            WebToolStripMenuItem.Text = "Liens RENNOVAN"
            InstrumentToolStripMenuItem.Text = "Instruments de la station"
            UebersichtToolStripMenuItem.Text = "Observations"
            TemperaturToolStripMenuItem.Text = "Température"
            WindToolStripMenuItem.Text = "Vent"
            LuftdruckToolStripMenuItem.Text = "Pression atmosphérique"
            NiederschlagToolStripMenuItem.Text = "Précipitations"
            SonneToolStripMenuItem.Text = "Soleil"
            SchneeToolStripMenuItem.Text = "Neige"

            UnterstuetzenToolStripMenuItem.Text = "Soutien à RENNOVAN"

        End If

        ' Dutch block, sprache 3. Several of its strings begin or end with a space, closeButton's
        ' text for example, and those spaces are part of the caption that is shown.
        If sprache = 3 Then

            WetterlageLabel.Text = "Weersituatie:"
            TempLabel.Text = "Temperatuur:"
            HumLabel.Text = "Luchtvochtigheid:"
            Barolabel.Text = "Luchtdruk:"
            WindLabel.Text = "Windsnelheid:"
            BoenLabel.Text = "Windstoot:"

            WinddirLabel.Text = "Windrichting:"
            RegenLabel.Text = "Neerslag:"
            WarntextLabel.Text = "Waarschuwing:"
            Schneelabel.Text = "Sneeuwhoogte:"
            ReloadLabel.Text = "Zendblokkade "
            ToolStripStatusLabel1.Text = "   Status:"
            ButtonSenden.Text = "zenden "
            ' Z replaces S for south: index 3 is ZO, 4 is Z and 5 is ZW. O at index 2 is still
            ' east as in German, so this list matches the German one except for those three
            ' entries.
            WindrichtBox.Items(0) = "N"
            WindrichtBox.Items(1) = "NO"
            WindrichtBox.Items(2) = "O"
            WindrichtBox.Items(3) = "ZO"
            WindrichtBox.Items(4) = "Z"
            WindrichtBox.Items(5) = "ZW"
            WindrichtBox.Items(6) = "W"
            WindrichtBox.Items(7) = "NW"
            UeberToolStripMenuItem.Text = "Info"
            BeendenToolStripMenuItem.Text = "Beëindigen"
            DateiToolStripMenuItem.Text = "Data"
            EinstellungenToolStripMenuItem.Text = "Instellingen"

            HilfeToolStripMenuItem.Text = "Help"
            HilfeToolStripMenuItem1.Text = "Help forum"
            MeldenToolStripMenuItem.Text = "Weer melden"
            ExtrasToolStripMenuItem.Text = "Extra,s"
            StatusToolStripMenuItem.Text = "Status"

            Settingmenu.SpracheBox.Items(0) = "Duits "
            Settingmenu.SpracheBox.Items(1) = "Engels"
            Settingmenu.SpracheBox.Items(2) = "Frans"
            Settingmenu.SpracheBox.Items(3) = "Nederlands"
            Settingmenu.SpracheBox.Items(4) = "Italiaans"
            Settingmenu.pruefenButton.Text = "testen"
            Settingmenu.TitelLabel.Text = "RENNOVAN Account"
            Settingmenu.PasswordLabel.Text = "Passwoord "
            Settingmenu.UsernameLabel.Text = "Gebruikersnaam "
            Settingmenu.SpracheLabel.Text = "Spraak "
            Settingmenu.EinheitLabel.Text = "Eenheid "
            Settingmenu.StationLabel.Text = "Stationsplaats "
            Settingmenu.Cancel.Text = "afbreken "

            Settingmenu.aenderLinkLabel.Text = "RENNOVAN instellingen veranderen "

            Settingmenu.WDPfadLabel.Text = "Data File"
            Settingmenu.WDenableLable.Text = "Weather Link het uploaden van gegevens Switch"
            Settingmenu.WDuploadintminutesLabel.Text = "Minuten"
            Settingmenu.WDLabel.Text = "Davis WeatherLink uploaden:"
            Settingmenu.UploadintervallLabel.Text = "Upload interval"

            changeurl = "http://www.weathernet.example/nl/benutzer.php"
            statustext = "   Status:"
            manualinput = "handmatige melding"

            Fehlertext1 = "gebruikersnaam of passwoord fout"
            Fehlertext2 = "ontcijfering niet succesvol !"
            Fehlertext3 = "fout bij inlezen van de instellingsdata"
            Fehlertext4 = "versleuteling niet succesvol!"
            Fehlertext5 = "Mislukt om verbinding te maken RENNOVAN"

            ' wetter(21) is "ijzel" here, the same freezing rain position as "Eisregen" in German
            ' and "freezing rain" in English. wetter(19) is "onweer", matching "Gewitter".
            wetter = {"", "onbewolkt", "licht bewolkt", "wisselend bewolkt", "bewolkt", "zwaar bewolkt", "bedekt", "mist", "regenbuien", "zware regenbuien", "lichte regen", "regen", "zware regenval", "lichte sneeuwval", "sneeuwval", "lichte sneeuwbuien", "sneeuwbuien", "natte sneeuw", "hagel", "onweer", "storm", "ijzel", "waarschuwing", "motregen", "zware sneeuwval", "zware sneeuwbuien"}


            aboutForm.aboutmainLabel.Text = "Weermeldingssoftware voor RENNOVAN Weermeetnet"
            statusForm.UpgradeLabel.Text = "U gebruikt de nieuwste versie"
            statusForm.UpgradeLinkLabel.Text = "Uw versie is verouderd- nieuwe versie downloaden"

            ' The Dutch captions are lowercase, but the positions are unchanged: Admin5Label is
            ' still precipitation and Admin9Label is still snow height.
            statusForm.Admin1Label.Text = "temperatuur"
            statusForm.Admin2Label.Text = "luchtvochtigheid"
            statusForm.Admin3Label.Text = "luchtdruk"
            statusForm.Admin4Label.Text = "windsnelheid"

            statusForm.Admin5Label.Text = "neerslag"
            statusForm.Admin6Label.Text = "weermelding"
            statusForm.Admin7Label.Text = "solarstraling/helderheid"
            statusForm.Admin8Label.Text = "UV index"
            statusForm.Admin9Label.Text = "sneeuwhoogte"
            statusForm.VersionLabel.Text = "versie"
            statusForm.VerbindungLabel.Text = "Verbinding met RENNOVAN"
            statusForm.MyawekasTransferLabel.Text = "laatste overdracht:"
            statusForm.SoftwareLabel.Text = "software:"
            statusForm.KontoaktivLabel.Text = "rekening actief"
            statusForm.AdminLockTitleLabel.Text = "administratieve blokkade van  waardeoverbrenging"
            statusForm.InfoLinkLabel.Text = "verdere informatie"
            statusForm.closeButton.Text = " sluiten "
            Locklink = "http://www.weathernet.example/nl/locking.php"
            Helplink = "http://www.weathernet.example/forum/viewtopic.php?t=3926"

            webland = "nl"
            WebToolStripMenuItem.Text = "RENNOVAN Web"
            InstrumentToolStripMenuItem.Text = "Instrumentenpagina"
            UebersichtToolStripMenuItem.Text = "Weeroverzicht"
            TemperaturToolStripMenuItem.Text = "Temperatuur"
            WindToolStripMenuItem.Text = "Wind"
            LuftdruckToolStripMenuItem.Text = "Luchtdruk"
            NiederschlagToolStripMenuItem.Text = "Neerslag"
            SonneToolStripMenuItem.Text = "Zon"
            SchneeToolStripMenuItem.Text = "Sneeuwhoogte"

            UnterstuetzenToolStripMenuItem.Text = "RENNOVAN ondersteunen"

        End If


        ' Italian block, sprache 4, the last value handled here. A sixth language needs a new
        ' block that sets every member the others set, a sixth SpracheBox entry captioned as
        ' Items(5) in each block, and a 26-entry wetter list in the same condition order.
        If sprache = 4 Then

            WetterlageLabel.Text = "Condizioni meteo:"
            TempLabel.Text = "Temperatura:"
            HumLabel.Text = "Umidità:"
            Barolabel.Text = "Pressione:"
            WindLabel.Text = "Vel. vento:"
            BoenLabel.Text = "Raffiche:"

            WinddirLabel.Text = "Direzione vento:"
            RegenLabel.Text = "Precipitazioni:"
            WarntextLabel.Text = "Allerta:"
            Schneelabel.Text = "Accumulo neve:"
            ReloadLabel.Text = "Blocco invio"
            ToolStripStatusLabel1.Text = "   Stato:"
            ButtonSenden.Text = "invia "
            ' Same letters and positions as the French list: index 5 SO is southwest, 6 O is west
            ' and 7 NO is northwest, while indexes 1 to 3 use E for east.
            WindrichtBox.Items(0) = "N"
            WindrichtBox.Items(1) = "NE"
            WindrichtBox.Items(2) = "E"
            WindrichtBox.Items(3) = "SE"
            WindrichtBox.Items(4) = "S"
            WindrichtBox.Items(5) = "SO"
            WindrichtBox.Items(6) = "O"
            WindrichtBox.Items(7) = "NO"
            EinstellungenToolStripMenuItem.Text = "Impostazioni"
            UeberToolStripMenuItem.Text = "Info"
            BeendenToolStripMenuItem.Text = "Chiudi"
            DateiToolStripMenuItem.Text = "File"
            HilfeToolStripMenuItem.Text = "Aiuto"
            HilfeToolStripMenuItem1.Text = "Forum Aiuto"
            MeldenToolStripMenuItem.Text = "Segnala cond. meteo"
            ExtrasToolStripMenuItem.Text = "Strumenti"
            StatusToolStripMenuItem.Text = "Stato"


            Settingmenu.SpracheBox.Items(0) = "Tedesco"
            Settingmenu.SpracheBox.Items(1) = "Inglese"
            Settingmenu.SpracheBox.Items(2) = "Francese"
            Settingmenu.SpracheBox.Items(3) = "Olandese"
            Settingmenu.SpracheBox.Items(4) = "Italiano"
            Settingmenu.pruefenButton.Text = "verifica"
            Settingmenu.TitelLabel.Text = "Account RENNOVAN"
            Settingmenu.PasswordLabel.Text = "Password"
            Settingmenu.UsernameLabel.Text = "Utente"
            Settingmenu.SpracheLabel.Text = "Lingua"
            Settingmenu.EinheitLabel.Text = "Unità"
            Settingmenu.StationLabel.Text = "Luogo stazione"

            Settingmenu.Cancel.Text = "Annulla"

            Settingmenu.aenderLinkLabel.Text = "Modifica impostazioni RENNOVAN"

            Settingmenu.WDPfadLabel.Text = "File di dati"
            Settingmenu.WDenableLable.Text = "Dati Weatherlink upload Switch"
            Settingmenu.WDuploadintminutesLabel.Text = "Minuti"
            Settingmenu.WDLabel.Text = "Davis Weatherlink upload:"
            Settingmenu.UploadintervallLabel.Text = "Carica intervallo"

            changeurl = "http://www.weathernet.example/it/benutzer.php"
            statustext = "   Stato:"
            manualinput = "inserimento manuale"


            Fehlertext1 = "Errore utente o password"
            Fehlertext2 = "Decodifica senza successo!"
            Fehlertext3 = "Errore durante la lettura dei files di impostazione"
            Fehlertext4 = "Codifica senza successo!"
            Fehlertext5 = "Impossibile connettersi al RENNOVAN"


            ' wetter(13) "nevischio" and wetter(14) "neve" sit at the light snow and snow
            ' positions, matching German "l. Schneefall" and "Schneefall". wetter(24) "neve fitta"
            ' is the heavy snow entry.
            wetter = {"", "limpido", "sereno", "parz. nuvoloso", "nuvoloso", "molto nuvoloso", "coperto", "nebbia", "rovescio", "forte rovescio", "debole pioggia", "pioggia", "forte pioggia", "nevischio", "neve", "deb. Rov. Nev.", "rovescio nevoso", "neve bagnata", "grandine", "temporale", "tempesta", "pioggia congelantesi", "allerta", "pioviggine", "neve fitta", "forte rovescio nevoso"}

            aboutForm.aboutmainLabel.Text = "Software di trasmissione dati per rete rilevamento meteo RENNOVAN"

            statusForm.UpgradeLabel.Text = "stai utilizzando l’ultima versione"
            statusForm.UpgradeLinkLabel.Text = "la tua versione è obsoleta – scarica la nuova versione"

            statusForm.Admin1Label.Text = "Temperatura"
            statusForm.Admin2Label.Text = "Umidità"
            statusForm.Admin3Label.Text = "Pressione"
            statusForm.Admin4Label.Text = "Velocità del vento"

            statusForm.Admin5Label.Text = "Precipitazioni"
            statusForm.Admin6Label.Text = "Bollettino meteo"
            statusForm.Admin7Label.Text = "Radiazione solare/ Luminosità"
            statusForm.Admin8Label.Text = "Indice UV"
            statusForm.Admin9Label.Text = "Accumulo neve"
            statusForm.VersionLabel.Text = "Versione"
            statusForm.VerbindungLabel.Text = "Collegamento ad RENNOVAN"
            statusForm.MyawekasTransferLabel.Text = "Ultima trasmissione:"
            statusForm.SoftwareLabel.Text = "Software:"
            statusForm.KontoaktivLabel.Text = "Account attivo"
            statusForm.AdminLockTitleLabel.Text = "Blocco amministrativo della trasmissione valori "
            statusForm.InfoLinkLabel.Text = "altre informazioni "
            statusForm.closeButton.Text = "chiudi"

            Locklink = "http://www.weathernet.example/it/locking.php"
            Helplink = "http://www.weathernet.example/forum/viewtopic.php?t=4023"
            webland = "it"

            WebToolStripMenuItem.Text = "RENNOVAN Web"
            UebersichtToolStripMenuItem.Text = "Sommario"
            InstrumentToolStripMenuItem.Text = "Web della stazione "
            TemperaturToolStripMenuItem.Text = "Temperatura"
            WindToolStripMenuItem.Text = "Vento"
            LuftdruckToolStripMenuItem.Text = "Pressione"
            NiederschlagToolStripMenuItem.Text = "Precipitazioni"
            SonneToolStripMenuItem.Text = "Sole"
            SchneeToolStripMenuItem.Text = "Neve"

            UnterstuetzenToolStripMenuItem.Text = "sostieni RENNOVAN"
        End If


        ' copy all ToolStripItems
        statusForm.DateiToolStripMenuItem.Text = DateiToolStripMenuItem.Text
        ' The status form carries its own copy of the menu, so each main menu text is mirrored to
        ' it. These copies must come after the language blocks because they read the texts just
        ' set. A main menu item without a line here keeps its old text on the status form.
        ' MeldenToolStripMenuItem1 on the status form is the counterpart of
        ' MeldenToolStripMenuItem here.
        statusForm.MeldenToolStripMenuItem1.Text = MeldenToolStripMenuItem.Text
        ' With sprache -1, the SelectedIndex assignment at the top clears the selection and no
        ' block runs, so these copies only push the current main form captions to the status form
        ' again. A value below -1, or at or past SpracheBox's item count, throws at that
        ' assignment before any text changes.
        statusForm.BeendenToolStripMenuItem.Text = BeendenToolStripMenuItem.Text
        statusForm.ExtrasToolStripMenuItem.Text = ExtrasToolStripMenuItem.Text
        statusForm.StatusToolStripMenuItem.Text = StatusToolStripMenuItem.Text
        statusForm.EinstellungenToolStripMenuItem.Text = EinstellungenToolStripMenuItem.Text
        statusForm.HilfeToolStripMenuItem.Text = HilfeToolStripMenuItem.Text
        statusForm.HilfeToolStripMenuItem1.Text = HilfeToolStripMenuItem1.Text
        statusForm.UeberToolStripMenuItem.Text = UeberToolStripMenuItem.Text

        ' These three labels take their text from a label on another form, not from a literal.
        ' Every language block therefore has to set MyawekasTransferLabel, the status form
        ' SoftwareLabel and the settings TitelLabel, or the copies carry the previous language.
        statusForm.RennovanTransferLabel.Text = statusForm.MyawekasTransferLabel.Text
        ' The settings form's SoftwareLabel is not set in any language block. This copy from the
        ' status form is where it gets its language, for example "Logiciel:" in French.
        Settingmenu.SoftwareLabel.Text = statusForm.SoftwareLabel.Text
        ' This copy runs the other way: the status form's title takes the settings form's
        ' TitelLabel, which each block set. In Italian, for example, both forms show the account
        ' title from that block.
        statusForm.TitelLabel.Text = Settingmenu.TitelLabel.Text
        ' Web submenu captions, nine copies from WebToolStripMenuItem through
        ' SchneeToolStripMenuItem. UnterstuetzenToolStripMenuItem is set in the same group in each
        ' block but is copied separately, as the last line.
        statusForm.WebToolStripMenuItem.Text = WebToolStripMenuItem.Text
        statusForm.InstrumentToolStripMenuItem.Text = InstrumentToolStripMenuItem.Text
        statusForm.UebersichtToolStripMenuItem.Text = UebersichtToolStripMenuItem.Text
        statusForm.TemperaturToolStripMenuItem.Text = TemperaturToolStripMenuItem.Text
        statusForm.WindToolStripMenuItem.Text = WindToolStripMenuItem.Text
        statusForm.LuftdruckToolStripMenuItem.Text = LuftdruckToolStripMenuItem.Text
        statusForm.NiederschlagToolStripMenuItem.Text = NiederschlagToolStripMenuItem.Text
        statusForm.SonneToolStripMenuItem.Text = SonneToolStripMenuItem.Text
        statusForm.SchneeToolStripMenuItem.Text = SchneeToolStripMenuItem.Text

        ' The splash info shows the same text as the status form's upgrade link. The language
        ' blocks only set that link text, so it must be copied here.
        splashinfo.infoLabel.Text = statusForm.UpgradeLinkLabel.Text

        ' Like the menu copies above, this depends on the language block having set
        ' UnterstuetzenToolStripMenuItem.
        statusForm.UnterstuetzenToolStripMenuItem.Text = UnterstuetzenToolStripMenuItem.Text
    End Sub


End Class
