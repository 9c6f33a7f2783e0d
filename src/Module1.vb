''' <summary>
''' Holds program-wide state: LastUpdate and a single Options value of type Opt that any code in the
''' project can read and change. Opt groups a popup time, window behaviour flags, paired popup and
''' sound switches for each feed category, and two sound file paths.
''' </summary>
Module Module1
    Public LastUpdate As Integer
    Public Options As Opt
    ''' <summary>
    ''' Opt is a structure, so assigning Options to a local variable copies it, and changes must be
    ''' assigned back to Options to take effect.
    ''' </summary>
    Public Structure Opt
        Public PopTime As Integer
        Public MintoTray As Boolean
        Public AlwaysOnTop As Boolean
        Public PopWoot As Boolean
        Public SoundWoot As Boolean
        Public PopBOC As Boolean
        Public SoundBOC As Boolean
        Public PopTech As Boolean
        Public PopComputers As Boolean
        Public PopAccessories As Boolean
        Public SoundTech As Boolean
        Public SoundComputers As Boolean
        Public PopTools As Boolean
        Public SoundTools As Boolean
        Public SoundAccessories As Boolean
        Public PopHome As Boolean
        Public SoundHome As Boolean
        Public PopSport As Boolean
        Public SoundSport As Boolean
        Public PopKids As Boolean
        Public SoundKids As Boolean
        Public PopWine As Boolean
        Public SoundWine As Boolean
        Public PopShirt As Boolean
        Public SoundShirt As Boolean
        Public PopSellout As Boolean
        Public SoundSellout As Boolean
        Public NewItemSoundPath As String
        Public BOCSoundPath As String
        Public LightMode As Boolean
        Public AutoUpdate As Boolean
    End Structure
End Module
