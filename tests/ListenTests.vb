Public Class ListenTests

    ''' <summary>J6: Vocab Spell reads the word, then speaks its letters one by one at the spelling slider's rate.</summary>
    <Fact>
    Public Sub SpellSpeaksWordThenEachLetterAtSpellingRate()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.TS_SliderVocabSpell.Value = 35
                Assert.Equal("Spell Slow -3", main.RibbonBar_VocabSpell.Text)
                main.VCbt_VocabSpell.RaiseClick()
                Assert.Equal({"cat", "c", "a", "t"}, Speech.Texts())
                Assert.All(Speech.Spoken().Skip(1), Sub(l) Assert.StartsWith("-s 126 ", l))
                Assert.StartsWith("-s 175 ", Speech.Spoken()(0))
            End Sub)
    End Sub

    ''' <summary>J6: Vocab Listen (and a click on the vocab) speaks the vocab at the reading slider's rate and the volume slider's volume, or the word or meaning when that is practised; the sliders set their labels.</summary>
    <Fact>
    Public Sub ListenSpeaksVocabAtReadingRateAndVolume()
        Speech.Record()
        Ui.Run(
            Sub()
                Dim main = Fixture.OpenMain()
                main.TS_SliderSpeedListen.Value = 75
                Assert.Equal("Read Quite 5", main.RibbonBar_VocabListen.Text)
                main.TS_Volume.Value = 50
                Assert.Equal("Volume  5", main.TS_RibbonSound.Text)
                main.TSbt_VocabListen.RaiseClick()
                main.TSMI_AH_VocabListen.PerformClick()
                Assert.Equal({"-s 303 -a 50 -- cat", "-s 303 -a 50 -- cat"}, Speech.Spoken())
                main.VCrd_Word.RaiseClick()
                main.TSbt_VocabListen.RaiseClick()
                main.VCrd_Meaning.RaiseClick()
                main.TSbt_VocabListen.RaiseClick()
                Assert.Equal({"noun", "maew"}, Speech.Texts().Skip(2))
            End Sub)
    End Sub
End Class
