// Stand-in for Telerik.Web.UI: RadCaptcha, a validator that shows a random code as an image (a data: URI PNG
// drawn with System.Drawing) next to a text box, keeps the code server-side in Session, and is valid only when
// the posted answer matches it. Each code answers one postback; every render draws a new one.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.IO;
using System.Security.Cryptography;
using System.Web.UI;
using System.Web.UI.WebControls;

namespace Telerik.Web.UI
{
    public class CaptchaImage
    {
        public string ImageCssClass { get; set; } = "";
        public int TextLength { get; set; } = 5;
        public string CharSet { get; set; } = "ABCDEFGHJKLMNPQRSTUVWXYZ23456789";
        public int Width { get; set; } = 180;
        public int Height { get; set; } = 50;
    }

    public class RadCaptcha : BaseValidator
    {
        public RadCaptcha() { EnableClientScript = false; }
        [PersistenceMode(PersistenceMode.InnerProperty)] public CaptchaImage CaptchaImage { get; } = new CaptchaImage();
        public string CaptchaTextBoxLabel { get; set; } = "Type the code from the image";
        private string SessionKey => "Telerik.RadCaptcha:" + UniqueID;
        private string AnswerName => UniqueID + "$CaptchaTextBox";

        protected override bool ControlPropertiesValid() => true;

        protected override bool EvaluateIsValid()
        {
            var session = Context?.Session;
            var expected = session?[SessionKey] as string;
            session?.Remove(SessionKey);
            var answer = Page.Request.Form[AnswerName];
            return !string.IsNullOrEmpty(expected) && string.Equals(answer?.Trim(), expected, StringComparison.OrdinalIgnoreCase);
        }

        /// <summary>
        /// Embeds the image in the page as a data: URI PNG, whereas Telerik's RadCaptcha points the
        /// img at a URL served by its own HTTP handler.
        /// </summary>
        protected override void Render(HtmlTextWriter w)
        {
            var code = NewCode();
            if (Context?.Session != null) Context.Session[SessionKey] = code;
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_CaptchaImage");
            w.AddAttribute(HtmlTextWriterAttribute.Src, "data:image/png;base64," + Convert.ToBase64String(Draw(code)));
            w.AddAttribute(HtmlTextWriterAttribute.Alt, "CAPTCHA");
            if (CaptchaImage.ImageCssClass.Length > 0) w.AddAttribute(HtmlTextWriterAttribute.Class, CaptchaImage.ImageCssClass);
            w.RenderBeginTag(HtmlTextWriterTag.Img);
            w.RenderEndTag();
            w.Write("<br />");
            w.AddAttribute(HtmlTextWriterAttribute.For, ClientID + "_CaptchaTextBox");
            w.RenderBeginTag(HtmlTextWriterTag.Label);
            w.WriteEncodedText(CaptchaTextBoxLabel);
            w.RenderEndTag();
            w.AddAttribute(HtmlTextWriterAttribute.Type, "text");
            w.AddAttribute(HtmlTextWriterAttribute.Id, ClientID + "_CaptchaTextBox");
            w.AddAttribute(HtmlTextWriterAttribute.Name, AnswerName);
            w.AddAttribute(HtmlTextWriterAttribute.AutoComplete, "off");
            w.RenderBeginTag(HtmlTextWriterTag.Input);
            w.RenderEndTag();
            base.Render(w); // the error message, when invalid
        }

        private string NewCode()
        {
            var bytes = new byte[CaptchaImage.TextLength];
            using (var rng = RandomNumberGenerator.Create()) rng.GetBytes(bytes);
            var chars = new char[bytes.Length];
            for (int i = 0; i < bytes.Length; i++) chars[i] = CaptchaImage.CharSet[bytes[i] % CaptchaImage.CharSet.Length];
            return new string(chars);
        }

        /// <summary>
        /// Draws the code as plain monospace text on a flat background, with none of the background
        /// noise, line noise or font warping that Telerik's CaptchaImage settings apply.
        /// </summary>
        private byte[] Draw(string code)
        {
            using (var bmp = new Bitmap(CaptchaImage.Width, CaptchaImage.Height))
            using (var g = Graphics.FromImage(bmp))
            using (var font = new Font(FontFamily.GenericMonospace, CaptchaImage.Height * 0.5f, FontStyle.Bold, GraphicsUnit.Pixel))
            using (var ms = new MemoryStream())
            {
                g.SmoothingMode = SmoothingMode.AntiAlias;
                g.Clear(Color.WhiteSmoke);
                g.DrawString(code, font, Brushes.DimGray, CaptchaImage.Height * 0.2f, CaptchaImage.Height * 0.2f);
                bmp.Save(ms, ImageFormat.Png);
                return ms.ToArray();
            }
        }
    }
}
