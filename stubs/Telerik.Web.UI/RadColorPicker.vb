' STAND-IN for Telerik's RadColorPicker (see Core.vb): swatches of the chosen palette preset, plus a free
' colour input when EnableCustomColor is on. The picked colour posts back in a hidden input.
Imports System.Collections.Generic
Imports System.Collections.Specialized
Imports System.Drawing

Namespace Telerik.Web.UI

    ''' <summary>The named palettes; the stand-in derives each palette's colours from its name.</summary>
    Public Enum ColorPreset
        None
        [Default]
        Grayscale
        Apex
        Aspect
        Civic
        Concourse
        Equity
        Flow
        Foundry
        Median
        Metro
        [Module]
        Office
        Opulent
        Oriel
        Origin
        Paper
        Solstice
        Technic
        Trek
        Urban
        Verve
    End Enum

    Public Class RadColorPicker
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Property EnableCustomColor As Boolean

        Public Property Preset As ColorPreset
            Get
                Return If(ViewState("Preset") Is Nothing, ColorPreset.Default, CType(ViewState("Preset"), ColorPreset))
            End Get
            Set(value As ColorPreset)
                ViewState("Preset") = value
            End Set
        End Property

        Public Property SelectedColor As Color
            Get
                Return If(ViewState("SelectedColor") Is Nothing, Color.Empty, CType(ViewState("SelectedColor"), Color))
            End Get
            Set(value As Color)
                ViewState("SelectedColor") = value
            End Set
        End Property

        ''' <summary>Ten colours a palette: five hues from the preset's name, each dark and light; Grayscale is greys.</summary>
        Public Shared Function PaletteColors(preset As ColorPreset) As List(Of Color)
            Dim colors As New List(Of Color)
            Dim seed As Integer = 0
            For Each c As Char In preset.ToString()
                seed = (seed * 31 + AscW(c)) And &HFFFF
            Next
            For i As Integer = 0 To 4
                For Each lightness As Double In {0.35, 0.65}
                    If preset = ColorPreset.Grayscale Then
                        Dim grey As Integer = CInt((i * 2 + If(lightness > 0.5, 1, 0)) * 255 / 9)
                        colors.Add(Color.FromArgb(grey, grey, grey))
                    Else
                        colors.Add(FromHsl((seed + i * 72) Mod 360, 0.6, lightness))
                    End If
                Next
            Next
            Return colors
        End Function

        Private Shared Function FromHsl(hue As Double, saturation As Double, lightness As Double) As Color
            Dim c As Double = (1 - Math.Abs(2 * lightness - 1)) * saturation
            Dim x As Double = c * (1 - Math.Abs((hue / 60) Mod 2 - 1))
            Dim m As Double = lightness - c / 2
            Dim sector As Integer = CInt(Math.Floor(hue / 60)) Mod 6
            Dim r As Double = {c, x, 0, 0, x, c}(sector)
            Dim g As Double = {x, c, c, x, 0, 0}(sector)
            Dim b As Double = {0, 0, x, c, c, x}(sector)
            Return Color.FromArgb(CInt((r + m) * 255), CInt((g + m) * 255), CInt((b + m) * 255))
        End Function

        Private Shared Function Hex(color As Color) As String
            Return If(color.IsEmpty, "", "#" & color.R.ToString("x2") & color.G.ToString("x2") & color.B.ToString("x2"))
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim field As String = "document.getElementById('" & ClientID & "_value')"
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_value")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Hex(SelectedColor))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            For Each swatch As Color In PaletteColors(Preset)
                Dim value As String = Hex(swatch)
                writer.AddAttribute(HtmlTextWriterAttribute.Title, value)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, If(value = Hex(SelectedColor), "rcpSwatch rcpSelected", "rcpSwatch"))
                writer.AddAttribute("data-color", value)
                writer.AddStyleAttribute("display", "inline-block")
                writer.AddStyleAttribute("width", "16px")
                writer.AddStyleAttribute("height", "16px")
                writer.AddStyleAttribute("margin", "1px")
                writer.AddStyleAttribute("background-color", value)
                writer.AddStyleAttribute("border", If(value = Hex(SelectedColor), "2px solid #000", "2px solid transparent"))
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, field & ".value = '" & value & "'; var s = this.parentNode.querySelectorAll('.rcpSwatch'); for (var i = 0; i < s.length; i++) s[i].style.borderColor = 'transparent'; this.style.borderColor = '#000';")
                writer.RenderBeginTag(HtmlTextWriterTag.Span)
                writer.RenderEndTag()
            Next
            If EnableCustomColor Then
                writer.AddAttribute(HtmlTextWriterAttribute.Type, "color")
                writer.AddAttribute(HtmlTextWriterAttribute.Title, "Custom colour")
                writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedColor.IsEmpty, "#000000", Hex(SelectedColor)))
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, field & ".value = this.value;")
                writer.RenderBeginTag(HtmlTextWriterTag.Input)
                writer.RenderEndTag()
            End If
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            Dim color As Color = If(String.IsNullOrEmpty(posted), Color.Empty, ColorTranslator.FromHtml(posted))
            If color.ToArgb() = SelectedColor.ToArgb() AndAlso color.IsEmpty = SelectedColor.IsEmpty Then Return False
            SelectedColor = color
            Return True
        End Function

        ''' <summary>
        ''' Empty, so no server event follows when a new colour posts back, whereas the real picker
        ''' raises its ColorChanged event.
        ''' </summary>
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
