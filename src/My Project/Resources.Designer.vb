' The project's own resources that the code uses: hidden strings, per the placeholder rule (StringTable.GetString(N) where the name carries N, else "$Lang[Name]").
Namespace My.Resources

    Friend Module Resources

        Friend ReadOnly Property str4222() As String
            Get
                Return StringTable.GetString(4222)
            End Get
        End Property

        Friend ReadOnly Property str5194() As String
            Get
                Return StringTable.GetString(5194)
            End Get
        End Property

        Friend ReadOnly Property str74448() As String
            Get
                Return StringTable.GetString(74448)
            End Get
        End Property

        Friend ReadOnly Property str170306() As String
            Get
                Return StringTable.GetString(170306)
            End Get
        End Property

        Friend ReadOnly Property str170320() As String
            Get
                Return StringTable.GetString(170320)
            End Get
        End Property

        Friend ReadOnly Property str170334() As String
            Get
                Return StringTable.GetString(170334)
            End Get
        End Property

        Friend ReadOnly Property str170348() As String
            Get
                Return StringTable.GetString(170348)
            End Get
        End Property

        Friend ReadOnly Property str170362() As String
            Get
                Return StringTable.GetString(170362)
            End Get
        End Property

        Friend ReadOnly Property str170376() As String
            Get
                Return StringTable.GetString(170376)
            End Get
        End Property

        Friend ReadOnly Property str170390() As String
            Get
                Return StringTable.GetString(170390)
            End Get
        End Property

        Friend ReadOnly Property str170404() As String
            Get
                Return StringTable.GetString(170404)
            End Get
        End Property

        Friend ReadOnly Property str170418() As String
            Get
                Return StringTable.GetString(170418)
            End Get
        End Property

        Friend ReadOnly Property str170432() As String
            Get
                Return StringTable.GetString(170432)
            End Get
        End Property

        Friend ReadOnly Property str170446() As String
            Get
                Return StringTable.GetString(170446)
            End Get
        End Property

        Friend ReadOnly Property str170460() As String
            Get
                Return StringTable.GetString(170460)
            End Get
        End Property

        Friend ReadOnly Property str170474() As String
            Get
                Return StringTable.GetString(170474)
            End Get
        End Property

        Friend ReadOnly Property str170488() As String
            Get
                Return StringTable.GetString(170488)
            End Get
        End Property

        Friend ReadOnly Property str170502() As String
            Get
                Return StringTable.GetString(170502)
            End Get
        End Property

        Friend ReadOnly Property str170516() As String
            Get
                Return StringTable.GetString(170516)
            End Get
        End Property

        Friend ReadOnly Property str170530() As String
            Get
                Return StringTable.GetString(170530)
            End Get
        End Property

        Friend ReadOnly Property str170544() As String
            Get
                Return StringTable.GetString(170544)
            End Get
        End Property

        Friend ReadOnly Property str170558() As String
            Get
                Return StringTable.GetString(170558)
            End Get
        End Property

        Friend ReadOnly Property str170992() As String
            Get
                Return StringTable.GetString(170992)
            End Get
        End Property

        Friend ReadOnly Property str171062() As String
            Get
                Return StringTable.GetString(171062)
            End Get
        End Property

        Friend ReadOnly Property str171076() As String
            Get
                Return StringTable.GetString(171076)
            End Get
        End Property

        Friend ReadOnly Property str171090() As String
            Get
                Return StringTable.GetString(171090)
            End Get
        End Property

        Friend ReadOnly Property str171104() As String
            Get
                Return StringTable.GetString(171104)
            End Get
        End Property

        Friend ReadOnly Property str171118() As String
            Get
                Return StringTable.GetString(171118)
            End Get
        End Property

        Friend ReadOnly Property str171132() As String
            Get
                Return StringTable.GetString(171132)
            End Get
        End Property

        Friend ReadOnly Property str171172() As String
            Get
                Return StringTable.GetString(171172)
            End Get
        End Property

        Friend ReadOnly Property str171212() As String
            Get
                Return StringTable.GetString(171212)
            End Get
        End Property

        Friend ReadOnly Property str171252() As String
            Get
                Return StringTable.GetString(171252)
            End Get
        End Property

        Friend ReadOnly Property str171292() As String
            Get
                Return StringTable.GetString(171292)
            End Get
        End Property

        Friend ReadOnly Property str171332() As String
            Get
                Return StringTable.GetString(171332)
            End Get
        End Property

        Friend ReadOnly Property str171372() As String
            Get
                Return StringTable.GetString(171372)
            End Get
        End Property

        Friend ReadOnly Property str171412() As String
            Get
                Return StringTable.GetString(171412)
            End Get
        End Property

        Friend ReadOnly Property str171452() As String
            Get
                Return StringTable.GetString(171452)
            End Get
        End Property

        Friend ReadOnly Property str171492() As String
            Get
                Return StringTable.GetString(171492)
            End Get
        End Property

        Friend ReadOnly Property str171534() As String
            Get
                Return StringTable.GetString(171534)
            End Get
        End Property

        Friend ReadOnly Property str171576() As String
            Get
                Return StringTable.GetString(171576)
            End Get
        End Property

        Friend ReadOnly Property str171618() As String
            Get
                Return StringTable.GetString(171618)
            End Get
        End Property

        Friend ReadOnly Property str171660() As String
            Get
                Return StringTable.GetString(171660)
            End Get
        End Property

        Friend ReadOnly Property str171702() As String
            Get
                Return StringTable.GetString(171702)
            End Get
        End Property

        Friend ReadOnly Property str171744() As String
            Get
                Return StringTable.GetString(171744)
            End Get
        End Property

        Friend ReadOnly Property str171786() As String
            Get
                Return StringTable.GetString(171786)
            End Get
        End Property

        Friend ReadOnly Property str171828() As String
            Get
                Return StringTable.GetString(171828)
            End Get
        End Property

        Friend ReadOnly Property str171870() As String
            Get
                Return StringTable.GetString(171870)
            End Get
        End Property

        Friend ReadOnly Property str171912() As String
            Get
                Return StringTable.GetString(171912)
            End Get
        End Property

        Friend ReadOnly Property str171954() As String
            Get
                Return StringTable.GetString(171954)
            End Get
        End Property

        Friend ReadOnly Property str171996() As String
            Get
                Return StringTable.GetString(171996)
            End Get
        End Property

        Friend ReadOnly Property str172038() As String
            Get
                Return StringTable.GetString(172038)
            End Get
        End Property

        Friend ReadOnly Property str172080() As String
            Get
                Return StringTable.GetString(172080)
            End Get
        End Property

        Friend ReadOnly Property str172122() As String
            Get
                Return StringTable.GetString(172122)
            End Get
        End Property

        Friend ReadOnly Property str172164() As String
            Get
                Return StringTable.GetString(172164)
            End Get
        End Property

        Friend ReadOnly Property str172206() As String
            Get
                Return StringTable.GetString(172206)
            End Get
        End Property

        Friend ReadOnly Property str172248() As String
            Get
                Return StringTable.GetString(172248)
            End Get
        End Property

        Friend ReadOnly Property str172290() As String
            Get
                Return StringTable.GetString(172290)
            End Get
        End Property

        Friend ReadOnly Property str172332() As String
            Get
                Return StringTable.GetString(172332)
            End Get
        End Property

        Friend ReadOnly Property str172374() As String
            Get
                Return StringTable.GetString(172374)
            End Get
        End Property

        Friend ReadOnly Property str172416() As String
            Get
                Return StringTable.GetString(172416)
            End Get
        End Property

        Friend ReadOnly Property str172458() As String
            Get
                Return StringTable.GetString(172458)
            End Get
        End Property

        Friend ReadOnly Property str172500() As String
            Get
                Return StringTable.GetString(172500)
            End Get
        End Property

        Friend ReadOnly Property str172542() As String
            Get
                Return StringTable.GetString(172542)
            End Get
        End Property

        Friend ReadOnly Property str172584() As String
            Get
                Return StringTable.GetString(172584)
            End Get
        End Property

        Friend ReadOnly Property str172626() As String
            Get
                Return StringTable.GetString(172626)
            End Get
        End Property

        Friend ReadOnly Property str172668() As String
            Get
                Return StringTable.GetString(172668)
            End Get
        End Property

        Friend ReadOnly Property str172710() As String
            Get
                Return StringTable.GetString(172710)
            End Get
        End Property

        Friend ReadOnly Property str172752() As String
            Get
                Return StringTable.GetString(172752)
            End Get
        End Property

        Friend ReadOnly Property str172794() As String
            Get
                Return StringTable.GetString(172794)
            End Get
        End Property

        Friend ReadOnly Property str172836() As String
            Get
                Return StringTable.GetString(172836)
            End Get
        End Property

        Friend ReadOnly Property str172878() As String
            Get
                Return StringTable.GetString(172878)
            End Get
        End Property

        Friend ReadOnly Property str172920() As String
            Get
                Return StringTable.GetString(172920)
            End Get
        End Property

        Friend ReadOnly Property str172962() As String
            Get
                Return StringTable.GetString(172962)
            End Get
        End Property

        Friend ReadOnly Property str173004() As String
            Get
                Return StringTable.GetString(173004)
            End Get
        End Property

        Friend ReadOnly Property str173046() As String
            Get
                Return StringTable.GetString(173046)
            End Get
        End Property

        Friend ReadOnly Property str173088() As String
            Get
                Return StringTable.GetString(173088)
            End Get
        End Property

        Friend ReadOnly Property str173180() As String
            Get
                Return StringTable.GetString(173180)
            End Get
        End Property

        Friend ReadOnly Property str173238() As String
            Get
                Return StringTable.GetString(173238)
            End Get
        End Property

        Friend ReadOnly Property str173292() As String
            Get
                Return StringTable.GetString(173292)
            End Get
        End Property

        Friend ReadOnly Property str173336() As String
            Get
                Return StringTable.GetString(173336)
            End Get
        End Property

        Friend ReadOnly Property str173382() As String
            Get
                Return StringTable.GetString(173382)
            End Get
        End Property

        Friend ReadOnly Property str173434() As String
            Get
                Return StringTable.GetString(173434)
            End Get
        End Property

        Friend ReadOnly Property str194618() As String
            Get
                Return StringTable.GetString(194618)
            End Get
        End Property

        Friend ReadOnly Property DI() As String
            Get
                Return "$Lang[DI]"
            End Get
        End Property

        Friend ReadOnly Property DI_AI_Disable() As String
            Get
                Return "$Lang[DI_AI_Disable]"
            End Get
        End Property

        Friend ReadOnly Property DI_AI_Enable() As String
            Get
                Return "$Lang[DI_AI_Enable]"
            End Get
        End Property

        Friend ReadOnly Property DI_AI_Invalid() As String
            Get
                Return "$Lang[DI_AI_Invalid]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiACCELERATION() As String
            Get
                Return "$Lang[strHlpiACCELERATION]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiANGLE() As String
            Get
                Return "$Lang[strHlpiANGLE]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiBINARYINPUT() As String
            Get
                Return "$Lang[strHlpiBINARYINPUT]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiCHATTER() As String
            Get
                Return "$Lang[strHlpiCHATTER]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiDURATION() As String
            Get
                Return "$Lang[strHlpiDURATION]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiINRUSHBLOCKENABLE() As String
            Get
                Return "$Lang[strHlpiINRUSHBLOCKENABLE]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiINRUSHBLOCKTIME() As String
            Get
                Return "$Lang[strHlpiINRUSHBLOCKTIME]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiNEUTTRANSCUR() As String
            Get
                Return "$Lang[strHlpiNEUTTRANSCUR]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiRESETTIME() As String
            Get
                Return "$Lang[strHlpiRESETTIME]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiRESETTYPE() As String
            Get
                Return "$Lang[strHlpiRESETTYPE]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiSECTCOUNT() As String
            Get
                Return "$Lang[strHlpiSECTCOUNT]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiSECTRESETTIME() As String
            Get
                Return "$Lang[strHlpiSECTRESETTIME]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiSTATUSCONTACT() As String
            Get
                Return "$Lang[strHlpiSTATUSCONTACT]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiTRANSCUR() As String
            Get
                Return "$Lang[strHlpiTRANSCUR]"
            End Get
        End Property

        Friend ReadOnly Property strHlpiTRANSVOLT() As String
            Get
                Return "$Lang[strHlpiTRANSVOLT]"
            End Get
        End Property

        Friend ReadOnly Property strHlpillimin() As String
            Get
                Return "$Lang[strHlpillimin]"
            End Get
        End Property

        Friend ReadOnly Property strHlpnDEADBAND() As String
            Get
                Return "$Lang[strHlpnDEADBAND]"
            End Get
        End Property

        Friend ReadOnly Property strHlpvpVPP() As String
            Get
                Return "$Lang[strHlpvpVPP]"
            End Get
        End Property

    End Module

    Friend Module LanguageResource

        Friend ReadOnly Property Relay() As String
            Get
                Return "$Lang[Relay]"
            End Get
        End Property

        Friend ReadOnly Property Digtal() As String
            Get
                Return "$Lang[Digtal]"
            End Get
        End Property

        Friend ReadOnly Property Digit_Value() As String
            Get
                Return "$Lang[Digit_Value]"
            End Get
        End Property

        Friend ReadOnly Property Dout() As String
            Get
                Return "$Lang[Dout]"
            End Get
        End Property

    End Module

    Friend Module FontResources

        ''' <summary>The family name of the font the designers ask for; where it is not installed, the system's default face is drawn.</summary>
        Friend ReadOnly Property robotoRegular() As String
            Get
                Return "Roboto"
            End Get
        End Property

    End Module

End Namespace
