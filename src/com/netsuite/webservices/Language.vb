Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' No member has an XmlEnum attribute, so the wire value is the exact member name, such as
    ''' _englishUS, and matching on read is case-sensitive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.common_2025_2.platform.webservices.netsuite.com")> _
    Public Enum Language

        '''<remarks/>
        _afrikaans

        '''<remarks/>
        _albanian

        '''<remarks/>
        _arabic

        '''<remarks/>
        _armenian

        '''<remarks/>
        _bengali

        '''<remarks/>
        _bosnian

        '''<remarks/>
        _bulgarian

        '''<remarks/>
        _catalan

        '''<remarks/>
        _chineseSimplified

        '''<remarks/>
        _chineseTraditional

        '''<remarks/>
        _croatian

        '''<remarks/>
        _czech

        '''<remarks/>
        _danish

        '''<remarks/>
        _dutch

        '''<remarks/>
        _englishAu

        '''<remarks/>
        _englishCa

        '''<remarks/>
        _englishInternational

        '''<remarks/>
        _englishUK

        '''<remarks/>
        _englishUS

        '''<remarks/>
        _estonian

        '''<remarks/>
        _filipino

        '''<remarks/>
        _finnish

        '''<remarks/>
        _frenchCanada

        '''<remarks/>
        _frenchFrance

        '''<remarks/>
        _german

        '''<remarks/>
        _greek

        '''<remarks/>
        _gujarati

        '''<remarks/>
        _haitian

        '''<remarks/>
        _hebrew

        '''<remarks/>
        _hindi

        '''<remarks/>
        _hungarian

        '''<remarks/>
        _icelandic

        '''<remarks/>
        _indonesian

        '''<remarks/>
        _italian

        '''<remarks/>
        _japanese

        '''<remarks/>
        _kannada

        '''<remarks/>
        _korean

        '''<remarks/>
        _latinAmericanSpanish

        '''<remarks/>
        _latvian

        '''<remarks/>
        _lithuanian

        '''<remarks/>
        _luxembourgish

        '''<remarks/>
        _malay

        '''<remarks/>
        _marathi

        '''<remarks/>
        _norwegian

        '''<remarks/>
        _persianIran

        '''<remarks/>
        _polish

        '''<remarks/>
        _portugueseBrazil

        '''<remarks/>
        _portuguesePortugal

        '''<remarks/>
        _punjabi

        '''<remarks/>
        _romanian

        '''<remarks/>
        _russian

        '''<remarks/>
        _serbianCyrillic

        '''<remarks/>
        _serbianLatin

        '''<remarks/>
        _slovak

        '''<remarks/>
        _slovenian

        '''<remarks/>
        _spanish

        '''<remarks/>
        _swedish

        '''<remarks/>
        _tamil

        '''<remarks/>
        _telugu

        '''<remarks/>
        _thai

        '''<remarks/>
        _turkish

        '''<remarks/>
        _ukrainian

        '''<remarks/>
        _vietnamese
    End Enum

End Namespace
