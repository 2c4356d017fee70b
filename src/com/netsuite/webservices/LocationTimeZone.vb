Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Member names are the serialized text, for example _americaNewYork. They are not Windows time
    ''' zone IDs, so TimeZoneInfo.FindSystemTimeZoneById cannot resolve them directly, and a
    ''' separate mapping is needed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.accounting_2025_2.lists.webservices.netsuite.com")> _
    Public Enum LocationTimeZone

        '''<remarks/>
        _africaCairo

        '''<remarks/>
        _africaCasablanca

        '''<remarks/>
        _africaJohannesburg

        '''<remarks/>
        _africaNairobi

        '''<remarks/>
        _africaTunis

        '''<remarks/>
        _africaWindhoek

        '''<remarks/>
        _americaAnchorage

        '''<remarks/>
        _americaArgentinaBuenosAires

        '''<remarks/>
        _americaBogota

        '''<remarks/>
        _americaCaracas

        '''<remarks/>
        _americaCayenne

        '''<remarks/>
        _americaChicago

        '''<remarks/>
        _americaChihuahua

        '''<remarks/>
        _americaDenver

        '''<remarks/>
        _americaGodthab

        '''<remarks/>
        _americaGuatemala

        '''<remarks/>
        _americaHalifax

        '''<remarks/>
        _americaIndianaIndianapolis

        '''<remarks/>
        _americaLaPaz

        '''<remarks/>
        _americaLosAngeles

        '''<remarks/>
        _americaManaus

        '''<remarks/>
        _americaMexicoCity

        '''<remarks/>
        _americaMontevideo

        '''<remarks/>
        _americaNewYork

        '''<remarks/>
        _americaNoronha

        '''<remarks/>
        _americaPhoenix

        '''<remarks/>
        _americaRegina

        '''<remarks/>
        _americaSantiago

        '''<remarks/>
        _americaSaoPaulo

        '''<remarks/>
        _americaStJohns

        '''<remarks/>
        _americaTijuana

        '''<remarks/>
        _asiaAlmaty

        '''<remarks/>
        _asiaAmman

        '''<remarks/>
        _asiaBaghdad

        '''<remarks/>
        _asiaBaku

        '''<remarks/>
        _asiaBangkok

        '''<remarks/>
        _asiaBeirut

        '''<remarks/>
        _asiaDhaka

        '''<remarks/>
        _asiaHongKong

        '''<remarks/>
        _asiaIrkutsk

        '''<remarks/>
        _asiaJerusalem

        '''<remarks/>
        _asiaKabul

        '''<remarks/>
        _asiaKarachi

        '''<remarks/>
        _asiaKathmandu

        '''<remarks/>
        _asiaKolkata

        '''<remarks/>
        _asiaKrasnoyarsk

        '''<remarks/>
        _asiaKualaLumpur

        '''<remarks/>
        _asiaManila

        '''<remarks/>
        _asiaMuscat

        '''<remarks/>
        _asiaRangoon

        '''<remarks/>
        _asiaRiyadh

        '''<remarks/>
        _asiaSeoul

        '''<remarks/>
        _asiaTaipei

        '''<remarks/>
        _asiaTashkent

        '''<remarks/>
        _asiaTbilisi

        '''<remarks/>
        _asiaTehran

        '''<remarks/>
        _asiaTokyo

        '''<remarks/>
        _asiaVladivostok

        '''<remarks/>
        _asiaYakutsk

        '''<remarks/>
        _asiaYekaterinburg

        '''<remarks/>
        _asiaYerevan

        '''<remarks/>
        _atlanticAzores

        '''<remarks/>
        _atlanticCapeVerde

        '''<remarks/>
        _atlanticReykjavik

        '''<remarks/>
        _australiaAdelaide

        '''<remarks/>
        _australiaBrisbane

        '''<remarks/>
        _australiaDarwin

        '''<remarks/>
        _australiaHobart

        '''<remarks/>
        _australiaPerth

        '''<remarks/>
        _australiaSydney

        '''<remarks/>
        _etcGmtPlus12

        '''<remarks/>
        _europeAmsterdam

        '''<remarks/>
        _europeBudapest

        '''<remarks/>
        _europeIstanbul

        '''<remarks/>
        _europeKiev

        '''<remarks/>
        _europeLondon

        '''<remarks/>
        _europeMinsk

        '''<remarks/>
        _europeMoscow

        '''<remarks/>
        _europeParis

        '''<remarks/>
        _europeWarsaw

        '''<remarks/>
        _pacificAuckland

        '''<remarks/>
        _pacificGuadalcanal

        '''<remarks/>
        _pacificGuam

        '''<remarks/>
        _pacificHonolulu

        '''<remarks/>
        _pacificKwajalein

        '''<remarks/>
        _pacificPagoPago

        '''<remarks/>
        _pacificTongatapu
    End Enum

End Namespace
