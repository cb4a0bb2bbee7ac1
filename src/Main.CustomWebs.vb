' Speaks a fixed description for the place named in lblCountry and manages ten user-defined web
' slots, each with a name, a URL and notes. Each slot's Save handler copies the name into its
' lblCustom label and writes the three field values to per-slot text files through WriteMe. Each
' Remove handler resets the label to "WebN", fills the fields from the shared defaults URLtext,
' ShortNametext and Notestext, and writes those defaults to the same files. Clicking any slot
' field calls that slot's CustomNBlack routine. Selecting text in slot 1's notes copies it to the
' clipboard and announces it, with a shared counter, cnt92, choosing the long or short
' announcement.
Imports System.Xml.XPath
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Timers
Imports System.Threading
Imports System
Imports Microsoft.Win32 'REGISTRY
Imports System.Security.Permissions

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the current lblCountry text in TextBox, then reads aloud a canned description chosen
    ''' by an exact match on that same text.
    ''' </summary>
    Private Sub WorldKnowledge()
        ' The copy happens before the match, so TextBox follows the label even when no case
        ' matches and nothing is spoken.
        TextBox.Text = lblCountry.Text

        ' There is no Case Else, so unlisted text, including an empty label, speaks nothing.
        ' String matching follows Option Compare, which is Binary and therefore case-sensitive by
        ' default, so "usa" would not match "USA".
        Select Case lblCountry.Text
            Case "World"
                speak("World is a common name for the whole of human civilization, specifically human experience, history, or the human condition in general, worldwide.")
            ' "Go World" speaks exactly the same text as "World", so a wording change has to be
            ' made in both cases.
            Case "Go World"
                speak("World is a common name for the whole of human civilization, specifically human experience, history, or the human condition in general, worldwide.")
            Case "Australia"
                ' The pieces joined with & and line continuations form one string, so each place
                ' is spoken in a single speak call.
                speak("Australia is a country, and continent, surrounded by the Indian and Pacific oceans. Its major cities – Sydney, Brisbane, Melbourne, " & _
                      "Perth, Adelaide – are coastal, but its capital, Canberra, is inland and nicknamed the Bush Capital. The country is known for its Sydney " & _
                      "Opera House, Great Barrier Reef, the vast Outback (interior desert wilderness) and unique animal species including kangaroos and duck-billed platypuses.")
            Case "Antarctica"
                speak("Antarctica, the southernmost continent and site of the South Pole, is a virtually uninhabited, ice-covered landmass. " & _
                      "Most cruises to the continent visit the Antarctic Peninsula, which stretches toward South America. It’s known for " & _
                      "the Lemaire Channel and Paradise Harbor, striking, iceberg-flanked passageways, and Port Lockroy, a former British" & _
                      " research station turned museum. The peninsula’s isolated terrain also shelters rich wildlife, including many penguins.")
            Case "Canada"
                speak("Canada, stretching from the U.S. in the south to the Arctic Circle in the north, is filled with vibrant cities " & _
                      "including massive, multicultural Toronto; predominantly French-speaking Montréal and Québec City; Vancouver and " & _
                      "Halifax on the Pacific and Atlantic coasts, respectively; and Ottawa, the capital. It’s also crossed by the Rocky" & _
                      " Mountains and home to vast swaths of protected wilderness.")
            ' The label text "Great Britain" selects a description of the whole U.K., not only
            ' Great Britain.
            Case "Great Britain"
                speak("The U.K., made up of England, Scotland, Wales and Northern Ireland, is an island nation in northwestern Europe. " & _
                      "England – birthplace of Shakespeare and The Beatles – is home to the capital, London, a globally influential centre" & _
                      " of finance and culture. England is also site of neolithic Stonehenge, Bath’s Roman spa and centuries-old universities" & _
                      " at Oxford and Cambridge.")
            Case "Netherlands"
                speak("The Netherlands, a country in northwestern Europe, is known for its flat landscape, canals, tulip fields, windmills" & _
                      " and cycling routes. Amsterdam, the capital, is home to the Rijksmuseum, Van Gogh Museum, the house where Jewish diarist" & _
                      " Anne Frank hid during WWII and a red light district. Canalside mansions and a trove of works from artists including Rembrandt" & _
                      " and Vermeer remain from the 17th-century Golden Age.")
            Case "Nigeria"
                speak(" Nigeria, an African country on the Gulf of Guinea, is known for its natural landmarks and wildlife reserves. " & _
                      "Safari destinations such as Cross River National Park and Yankari National Park showcase waterfalls, dense rainforest," & _
                      " savanna and rare primate habitats. One of its most recognizable sites is Zuma Rock, a 725 meter tall monolith outside" & _
                      " the capital of Abuja that’s pictured on the national currency.")
            Case "Brazil"
                speak("Brazil, a vast South American country, stretches from the Amazon Basin in the north to vineyards and massive Iguaçu " & _
                      "Falls in the south. Rio de Janeiro, symbolized by its 38m Christ the Redeemer statue atop Mt. Corcovado, is famed for its" & _
                      " busy Copacabana and Ipanema beaches as well as its enormous, raucous Carnival festival, featuring parade floats, flamboyant" & _
                      " costumes and samba.")
            Case "China"
                speak("China, a communist nation in East Asia, is the world’s most populous country. Its vast landscape encompasses grassland, " & _
                      "desert, mountain ranges, lakes, rivers and 14,500km of coastline. Beijing, the capital, mixes modern architecture with " & _
                      "historic sites including sprawling Tiananmen Square. Its largest city, Shanghai, is a skyscraper-studded global financial " & _
                      "center. The iconic Great Wall of China fortification runs east-west across the country's north.")
            Case "France"
                speak("France, in Western Europe, encompasses medieval and port cities, tranquil villages, mountains and Mediterranean beaches. " & _
                      "Paris, its capital, is known worldwide for its couture fashion houses, classical art museums including the Louvre and " & _
                      "monuments like the Eiffel Tower. The country is also renowned for its sophisticated cuisine and its wines. Lascaux’s" & _
                      " ancient cave drawings, Lyon’s Roman theater and the immense Palace of Versailles are testaments to its long history.")
            Case "Germany"
                speak("Germany is a Western European country with a terrain of vast forests, rivers and mountain ranges, and 2 millennia " & _
                      "of history. Berlin, its capital, is home to thriving art and nightlife scenes, iconic Brandenburg Gate and many sites " & _
                      "relating to WWII. Munich is known for its Oktoberfest and cavernous beer halls, including 16th-century Hofbräuhaus. " & _
                      "Frankfurt, with its skyscrapers, houses the European Central Bank.")
            Case "India"
                speak("India is a vast South Asian country with diverse terrain – from Himalayan peaks to Indian Ocean coastline – and " & _
                      "history reaching back 5 millennia. In the north, Mughal Empire landmarks include Delhi’s Red Fort complex, massive Jama" & _
                      " Masjid mosque and Agra’s iconic Taj Mahal mausoleum. Pilgrims bathe in the Ganges in Varanasi, and Rishikesh is a yoga " & _
                      "center and base for Himalayan trekking.")
            Case "Italy"
                speak("Italy, commanding a long Mediterranean coastline, has left a powerful mark on Western culture and cuisine. Its " & _
                      "capital, Rome, is home to the Vatican as well as landmark art and ancient ruins. Other major cities include Florence, " & _
                      "with Renaissance treasures such as Michelangelo’s David, and its leather and paper artisans; Venice, the sinking city " & _
                      "of canals; and Milan, Italy’s fashion capital.")
            Case "Japan"
                speak("Japan is an island nation in the Pacific Ocean with high-rise-filled cities, imperial palaces, mountainous national " & _
                      "parks and thousands of shrines and temples. Tokyo, the crowded capital, is known for its neon skyscrapers and pop culture. " & _
                      "In contrast, Kyoto offers Buddhist temples, Shinto shrines, gardens and cherry blossoms. Sushi, the national dish, is served " & _
                      "everywhere from casual pubs to gourmet restaurants.")
            Case "Mexico"
                speak("Mexico is a country between the U.S. and Central America that's known for its Pacific and Gulf of Mexico beaches and " & _
                      "its diverse landscape of mountains, deserts and jungles. Ancient ruins such as Teotihuacan (Aztec) and Chichen Itza " & _
                      "(Mayan) are scattered throughout the country, as are Spanish colonial-era towns. In capital Mexico City, upscale shops," & _
                      " renowned museums and gourmet restaurants cater to modern life.")
            Case "Russia"
                speak("Russia, the world’s largest nation, borders European and Asian countries as well as the Pacific and Arctic oceans. " & _
                      "Its landscape ranges from tundra and forests to subtropical beaches. It’s famous for novelists Tolstoy and Dostoevsky, " & _
                      "plus the Bolshoi and Mariinsky ballet companies. St. Petersburg, founded by legendary Russian leader Peter the Great, " & _
                      "features the baroque Winter Palace, now housing part of the Hermitage Museum’s art collection.")
            Case "Spain"
                speak("Spain, on Europe’s Iberian Peninsula, is really 17 autonomous regions, each with its own geography and culture. The " & _
                      "capital, Madrid, is home to the Royal Palace and singular Prado museum, housing works by European masters, and Segovia " & _
                      "to the north has a fairy-tale medieval castle and Roman aqueduct. Catalonia’s capital, Barcelona, is defined by Antoni " & _
                      "Gaudí’s quirky modernist architecture, including the Sagrada Família basilica.")
            ' Only the exact label text "USA" reaches this description; "United States" or "US"
            ' fall through and speak nothing.
            Case "USA"
                speak("The United States of America is a country of 50 states covering a vast swath of North America, with Alaska in the " & _
                      "extreme Northwest and Hawaii extending the nation’s presence into the Pacific Ocean. Major cities include New York, a " & _
                      "global finance and culture center, and Washington, DC, the capital, both on the Atlantic Coast; Los Angeles, famed for" & _
                      " filmmaking, on the Pacific Coast; and the Midwestern metropolis Chicago.")
        End Select

    End Sub

    ''' <summary>
    ''' Saves slot 1. It is the only save handler here that checks the URL field's colour before
    ''' writing; slots 2 to 10 write unconditionally.
    ''' </summary>
    Private Sub MenuCustom1Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom1Save.Click

        ' Under On Error Resume Next, a failing statement is skipped and the next one runs. A
        ' failed file write therefore still lets the remaining writes run and "saved" be spoken.
        On Error Resume Next

        ' The handler continues only when MenuCustom1URL's ForeColor is exactly Color.Black. For
        ' any other colour it speaks and returns before the label or any file is changed. Slot 1's
        ' three field-click handlers call Custom1Black.
        If MenuCustom1URL.ForeColor <> Color.Black Then

            speak("no changes have been made. there is nothing to save")
            Exit Sub
        End If

        ' The label is updated before the files are written, so the visible slot name changes even
        ' if a later write fails.
        lblCustom1.Text = MenuCustom1Name.Text

        ' File names follow the pattern CustomN plus Name, URL or Notes with a .txt extension. The
        ' matching Remove handler writes to the same names, so renaming a file means changing both
        ' handlers.
        WriteMe("Custom1Name.txt", MenuCustom1Name.Text)
        WriteMe("Custom1URL.txt", MenuCustom1URL.Text)
        WriteMe("Custom1Notes.txt", MenuCustom1Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 2 repeats slot 1's save steps without the colour check, so clicking Save always
    ''' rewrites all three files, even when nothing has changed.
    ''' </summary>
    Private Sub MenuCustom2Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom2Save.Click

        On Error Resume Next

        ' The label takes the name field's text as is; an empty name leaves the slot label blank.
        lblCustom2.Text = MenuCustom2Name.Text

        WriteMe("Custom2Name.txt", MenuCustom2Name.Text)
        WriteMe("Custom2URL.txt", MenuCustom2URL.Text)
        WriteMe("Custom2Notes.txt", MenuCustom2Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 3 save: its label and its three Custom3 files get the current field values.
    ''' </summary>
    Private Sub MenuCustom3Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom3Save.Click

        On Error Resume Next

        lblCustom3.Text = MenuCustom3Name.Text

        WriteMe("Custom3Name.txt", MenuCustom3Name.Text)
        WriteMe("Custom3URL.txt", MenuCustom3URL.Text)
        WriteMe("Custom3Notes.txt", MenuCustom3Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 4 save, using the same steps as slot 2 with lblCustom4 and the Custom4 files.
    ''' </summary>
    Private Sub MenuCustom4Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom4Save.Click

        On Error Resume Next

        lblCustom4.Text = MenuCustom4Name.Text


        WriteMe("Custom4Name.txt", MenuCustom4Name.Text)
        WriteMe("Custom4URL.txt", MenuCustom4URL.Text)
        WriteMe("Custom4Notes.txt", MenuCustom4Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 5 save: the label is set first, then the name, URL and notes files are written in that
    ''' order.
    ''' </summary>
    Private Sub MenuCustom5Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom5Save.Click

        On Error Resume Next
        lblCustom5.Text = MenuCustom5Name.Text

        WriteMe("Custom5Name.txt", MenuCustom5Name.Text)
        WriteMe("Custom5URL.txt", MenuCustom5URL.Text)
        WriteMe("Custom5Notes.txt", MenuCustom5Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 6 save; errors are skipped by On Error Resume Next, as in the other slots.
    ''' </summary>
    Private Sub MenuCustom6Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom6Save.Click

        On Error Resume Next

        lblCustom6.Text = MenuCustom6Name.Text

        WriteMe("Custom6Name.txt", MenuCustom6Name.Text)
        WriteMe("Custom6URL.txt", MenuCustom6URL.Text)
        WriteMe("Custom6Notes.txt", MenuCustom6Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 7 save, writing to the Custom7 files.
    ''' </summary>
    Private Sub MenuCustom7Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom7Save.Click

        On Error Resume Next

        lblCustom7.Text = MenuCustom7Name.Text

        WriteMe("Custom7Name.txt", MenuCustom7Name.Text)
        WriteMe("Custom7URL.txt", MenuCustom7URL.Text)
        WriteMe("Custom7Notes.txt", MenuCustom7Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 8 save, writing to the Custom8 files.
    ''' </summary>
    Private Sub MenuCustom8Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom8Save.Click

        On Error Resume Next

        lblCustom8.Text = MenuCustom8Name.Text

        WriteMe("Custom8Name.txt", MenuCustom8Name.Text)
        WriteMe("Custom8URL.txt", MenuCustom8URL.Text)
        WriteMe("Custom8Notes.txt", MenuCustom8Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Slot 9 save, writing to the Custom9 files.
    ''' </summary>
    Private Sub MenuCustom9Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom9Save.Click

        On Error Resume Next


        lblCustom9.Text = MenuCustom9Name.Text

        WriteMe("Custom9Name.txt", MenuCustom9Name.Text)
        WriteMe("Custom9URL.txt", MenuCustom9URL.Text)
        WriteMe("Custom9Notes.txt", MenuCustom9Notes.Text)

        speak("saved")


    End Sub

    ''' <summary>
    ''' Slot 10 save. Its file names have a two-digit slot number, for example Custom10URL.txt.
    ''' </summary>
    Private Sub MenuCustom10Save_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom10Save.Click

        On Error Resume Next
        lblCustom10.Text = MenuCustom10Name.Text

        WriteMe("Custom10Name.txt", MenuCustom10Name.Text)
        WriteMe("Custom10URL.txt", MenuCustom10URL.Text)
        WriteMe("Custom10Notes.txt", MenuCustom10Notes.Text)

        speak("saved")

    End Sub

    ''' <summary>
    ''' Resets slot 1. The fields and files get the shared defaults, and the label gets the fixed
    ''' text "Web1".
    ''' </summary>
    Private Sub MenuCustom1Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom1Remove.Click

        On Error Resume Next

        ' The label default differs from the name default. After Remove the label reads "Web1",
        ' but a later Save copies MenuCustom1Name.Text, which now holds ShortNametext, into the
        ' label. For example, Remove followed by Save leaves the label showing ShortNametext
        ' rather than "Web1".
        lblCustom1.Text = "Web1"
        ' All ten slots reset to the same three shared default strings. Only the label text
        ' differs per slot.
        MenuCustom1URL.Text = URLtext
        MenuCustom1Name.Text = ShortNametext
        MenuCustom1Notes.Text = Notestext

        ' The files receive the default variables directly, not the field contents, so the stored
        ' values match the defaults even if a field assignment failed.
        WriteMe("Custom1Name.txt", ShortNametext)
        WriteMe("Custom1URL.txt", URLtext)
        WriteMe("Custom1Notes.txt", Notestext)

        ' Remove does not touch the URL field's ForeColor, so whether slot 1's Save writes
        ' afterwards still depends on that colour.
        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 2 reset: the label becomes "Web2", and the fields and Custom2 files get the defaults.
    ''' </summary>
    Private Sub MenuCustom2Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom2Remove.Click

        On Error Resume Next

        lblCustom2.Text = "Web2"
        MenuCustom2URL.Text = URLtext
        MenuCustom2Name.Text = ShortNametext
        MenuCustom2Notes.Text = Notestext

        WriteMe("Custom2Name.txt", ShortNametext)
        WriteMe("Custom2URL.txt", URLtext)
        WriteMe("Custom2Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 3 reset to "Web3" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom3Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom3Remove.Click
        On Error Resume Next

        lblCustom3.Text = "Web3"
        MenuCustom3URL.Text = URLtext
        MenuCustom3Name.Text = ShortNametext
        MenuCustom3Notes.Text = Notestext

        WriteMe("Custom3Name.txt", ShortNametext)
        WriteMe("Custom3URL.txt", URLtext)
        WriteMe("Custom3Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 4 reset to "Web4" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom4Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom4Remove.Click

        On Error Resume Next

        lblCustom4.Text = "Web4"
        MenuCustom4URL.Text = URLtext
        MenuCustom4Name.Text = ShortNametext
        MenuCustom4Notes.Text = Notestext

        WriteMe("Custom4Name.txt", ShortNametext)
        WriteMe("Custom4URL.txt", URLtext)
        WriteMe("Custom4Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 5 reset to "Web5" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom5Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom5Remove.Click

        On Error Resume Next

        lblCustom5.Text = "Web5"
        MenuCustom5URL.Text = URLtext
        MenuCustom5Name.Text = ShortNametext
        MenuCustom5Notes.Text = Notestext

        WriteMe("Custom5Name.txt", ShortNametext)
        WriteMe("Custom5URL.txt", URLtext)
        WriteMe("Custom5Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 6 reset to "Web6" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom6Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom6Remove.Click

        On Error Resume Next

        lblCustom6.Text = "Web6"
        MenuCustom6URL.Text = URLtext
        MenuCustom6Name.Text = ShortNametext
        MenuCustom6Notes.Text = Notestext


        WriteMe("Custom6Name.txt", ShortNametext)
        WriteMe("Custom6URL.txt", URLtext)
        WriteMe("Custom6Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 7 reset to "Web7" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom7Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom7Remove.Click

        On Error Resume Next

        lblCustom7.Text = "Web7"
        MenuCustom7URL.Text = URLtext
        MenuCustom7Name.Text = ShortNametext
        MenuCustom7Notes.Text = Notestext

        WriteMe("Custom7Name.txt", ShortNametext)
        WriteMe("Custom7URL.txt", URLtext)
        WriteMe("Custom7Notes.txt", Notestext)


        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 8 reset to "Web8" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom8Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom8Remove.Click

        On Error Resume Next

        lblCustom8.Text = "Web8"
        MenuCustom8URL.Text = URLtext
        MenuCustom8Name.Text = ShortNametext
        MenuCustom8Notes.Text = Notestext

        WriteMe("Custom8Name.txt", ShortNametext)
        WriteMe("Custom8URL.txt", URLtext)
        WriteMe("Custom8Notes.txt", Notestext)

        speak("removed")
    End Sub

    ''' <summary>
    ''' Slot 9 reset to "Web9" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom9Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom9Remove.Click

        On Error Resume Next

        lblCustom9.Text = "Web9"
        MenuCustom9URL.Text = URLtext
        MenuCustom9Name.Text = ShortNametext
        MenuCustom9Notes.Text = Notestext

        WriteMe("Custom9Name.txt", ShortNametext)
        WriteMe("Custom9URL.txt", URLtext)
        WriteMe("Custom9Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Slot 10 reset to "Web10" and the shared defaults.
    ''' </summary>
    Private Sub MenuCustom10Remove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom10Remove.Click

        On Error Resume Next

        lblCustom10.Text = "Web10"
        MenuCustom10URL.Text = URLtext
        MenuCustom10Name.Text = ShortNametext
        MenuCustom10Notes.Text = Notestext

        WriteMe("Custom10Name.txt", ShortNametext)
        WriteMe("Custom10URL.txt", URLtext)
        WriteMe("Custom10Notes.txt", Notestext)

        speak("removed")

    End Sub

    ''' <summary>
    ''' Clicking slot 1's URL field calls Custom1Black. Slot 1's Save compares this field's
    ''' ForeColor with black, so these click routes affect whether that Save writes.
    ''' </summary>
    Private Sub MenuCustom1URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom1URL.Click
        Custom1Black()
    End Sub

    ''' <summary>
    ''' Clicking slot 1's name field routes to the same Custom1Black as the URL field.
    ''' </summary>
    Private Sub MenuCustom1Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom1Name.Click
        Custom1Black()
    End Sub

    ''' <summary>
    ''' Clicking slot 1's notes field also calls Custom1Black, so all three slot 1 fields share one
    ''' routine.
    ''' </summary>
    Private Sub MenuCustom1Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom1Notes.Click
        Custom1Black()
    End Sub

    ''' <summary>
    ''' Slots 2 to 10 wire their three field clicks to their own CustomNBlack routine in the same
    ''' way, though their Save handlers do not check colour.
    ''' </summary>
    Private Sub MenuCustom2URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom2URL.Click
        Custom2Black()
    End Sub

    Private Sub MenuCustom2Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom2Name.Click
        Custom2Black()
    End Sub

    Private Sub MenuCustom2Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom2Notes.Click
        Custom2Black()
    End Sub

    Private Sub MenuCustom3URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom3URL.Click
        Custom3Black()
    End Sub

    Private Sub MenuCustom3Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom3Name.Click
        Custom3Black()
    End Sub

    Private Sub MenuCustom3Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom3Notes.Click
        Custom3Black()
    End Sub

    ''' <summary>
    ''' Slot 4 field clicks call Custom4Black.
    ''' </summary>
    Private Sub MenuCustom4URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom4URL.Click
        Custom4Black()
    End Sub

    Private Sub MenuCustom4Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom4Name.Click
        Custom4Black()
    End Sub

    Private Sub MenuCustom4Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom4Notes.Click
        Custom4Black()
    End Sub

    Private Sub MenuCustom5URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom5URL.Click
        Custom5Black()
    End Sub

    Private Sub MenuCustom5Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom5Name.Click
        Custom5Black()
    End Sub

    Private Sub MenuCustom5Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom5Notes.Click
        Custom5Black()
    End Sub

    ''' <summary>
    ''' Slot 6 field clicks call Custom6Black.
    ''' </summary>
    Private Sub MenuCustom6URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom6URL.Click
        Custom6Black()
    End Sub

    Private Sub MenuCustom6Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom6Name.Click
        Custom6Black()
    End Sub

    Private Sub MenuCustom6Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom6Notes.Click
        Custom6Black()
    End Sub

    Private Sub MenuCustom7URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom7URL.Click
        Custom7Black()
    End Sub

    Private Sub MenuCustom7Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom7Name.Click
        Custom7Black()
    End Sub

    Private Sub MenuCustom7Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom7Notes.Click
        Custom7Black()
    End Sub

    ''' <summary>
    ''' Slot 8 field clicks call Custom8Black.
    ''' </summary>
    Private Sub MenuCustom8URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom8URL.Click
        Custom8Black()
    End Sub

    Private Sub MenuCustom8Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom8Name.Click
        Custom8Black()
    End Sub

    Private Sub MenuCustom8Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom8Notes.Click
        Custom8Black()
    End Sub

    Private Sub MenuCustom9URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom9URL.Click
        Custom9Black()
    End Sub

    Private Sub MenuCustom9Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom9Name.Click
        Custom9Black()
    End Sub

    Private Sub MenuCustom9Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom9Notes.Click
        Custom9Black()
    End Sub

    ''' <summary>
    ''' Slot 10 field clicks call Custom10Black, matching the two-digit naming used for its files.
    ''' </summary>
    Private Sub MenuCustom10URL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom10URL.Click
        Custom10Black()
    End Sub

    Private Sub MenuCustom10Name_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom10Name.Click
        Custom10Black()
    End Sub

    Private Sub MenuCustom10Notes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuCustom10Notes.Click
        Custom10Black()
    End Sub

    ''' <summary>
    ''' When the mouse is released over slot 1's notes, the trimmed selection is copied to the
    ''' clipboard and read aloud. No other slot's notes field has a MouseUp handler in this file.
    ''' </summary>
    Private Sub MenuCustom1Notes_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MenuCustom1Notes.MouseUp
        ' MySelectedText is a shared field that is overwritten on every mouse-up. Trim removes
        ' leading and trailing spaces, so selecting "  Paris " copies "Paris".
        MySelectedText = Trim(MenuCustom1Notes.SelectedText)

        ' An empty or whitespace-only selection, including a plain click with nothing selected,
        ' makes the handler leave here. This also keeps Clipboard.SetText from being given an
        ' empty string, which it rejects with an exception.
        If MySelectedText.Length < 1 Then
            Exit Sub
        Else
            ' The text is placed on the clipboard as plain text. Unlike the save and remove
            ' handlers, this handler has no On Error Resume Next, so a clipboard failure is not
            ' skipped here.
            Clipboard.SetText(MySelectedText, TextDataFormat.Text)
            ' cnt92 goes up by one per copy until it equals 92 and then stops changing, so every
            ' later copy gets the short message. Starting from 0, copies 1 through 92 speak the
            ' long sentence and copy 93 onward speaks only the text followed by "coppeed".
            If cnt92 <> 92 Then
                cnt92 = cnt92 + 1
                ' The copied text is spoken first, then the full notice.
                speak(MySelectedText & ", has been coppeed to the windows clipboard for quick paste.")
            Else
                ' Short form once the counter has reached 92.
                speak(MySelectedText & ", coppeed")

            End If
        End If

    End Sub


End Class
