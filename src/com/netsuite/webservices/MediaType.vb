Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.netsuite.webservices

    ''' <summary>
    ''' Names are upper case and matched case-sensitively, so the XML text must be exactly _PDF,
    ''' _CSV and so on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0")> _
    <System.SerializableAttribute()> _
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:types.filecabinet_2025_2.documents.webservices.netsuite.com")> _
    Public Enum MediaType

        '''<remarks/>
        _APPCACHE

        '''<remarks/>
        _AUTOCAD

        '''<remarks/>
        _BMPIMAGE

        '''<remarks/>
        _CERTIFICATE

        '''<remarks/>
        _CFF

        '''<remarks/>
        _CONFIG

        '''<remarks/>
        _CSV

        '''<remarks/>
        _EOT

        '''<remarks/>
        _EXCEL

        '''<remarks/>
        _FLASH

        '''<remarks/>
        _FREEMARKER

        '''<remarks/>
        _GIFIMAGE

        '''<remarks/>
        _GZIP

        '''<remarks/>
        _HTMLDOC

        '''<remarks/>
        _ICON

        '''<remarks/>
        _IMAGE

        '''<remarks/>
        _JAVASCRIPT

        '''<remarks/>
        _JPGIMAGE

        '''<remarks/>
        _JSON

        '''<remarks/>
        _LZH

        '''<remarks/>
        _MESSAGERFC

        '''<remarks/>
        _MISCBINARY

        '''<remarks/>
        _MISCTEXT

        '''<remarks/>
        _MP3

        '''<remarks/>
        _MPEGMOVIE

        '''<remarks/>
        _MSPROJECT

        '''<remarks/>
        _OTF

        '''<remarks/>
        _PDF

        '''<remarks/>
        _PJPGIMAGE

        '''<remarks/>
        _PLAINTEXT

        '''<remarks/>
        _PNGIMAGE

        '''<remarks/>
        _POSTSCRIPT

        '''<remarks/>
        _POWERPOINT

        '''<remarks/>
        _QUICKTIME

        '''<remarks/>
        _RTF

        '''<remarks/>
        _SCSS

        '''<remarks/>
        _SMS

        '''<remarks/>
        _STYLESHEET

        '''<remarks/>
        _SVG

        '''<remarks/>
        _TAR

        '''<remarks/>
        _TARCOMP

        '''<remarks/>
        _TIFFIMAGE

        '''<remarks/>
        _TTF

        '''<remarks/>
        _VISIO

        '''<remarks/>
        _WEBAPPPAGE

        '''<remarks/>
        _WEBAPPSCRIPT

        '''<remarks/>
        _WOFF

        '''<remarks/>
        _WOFF2

        '''<remarks/>
        _WORD

        '''<remarks/>
        _XMLDOC

        '''<remarks/>
        _XSD

        '''<remarks/>
        _ZIP
    End Enum

End Namespace
