using System;
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.IO;
using MilaLia.Core.Extensions.Data;
using MilaLia.Core.Shared;

namespace MilaLia.Core
{
    /// <summary>
    /// Base of the tasks that shrink the photos and logos stored in the databases: every image
    /// wider or taller than MaxLado pixels is scaled down, keeping its proportions, and saved back
    /// as JPEG. Each run is logged in D_Log (Basico) under the task's id.
    /// </summary>
    public class ResizePhotos
    {
        public const int MaxLado = 800;
        private const string TaskIdAlunos = "7D3F0C52-4B8E-4E4A-9B61-2C8A1F5E9D30";

        /// <summary>The image databases (Imagens) and the log's (Basico).</summary>
        public void SetupDataConnections(Dictionary<BdItem, string> connections)
        {
            SQL.SetConnectionString(BdItem.Imagens, connections[BdItem.Imagens]);
            SQL.SetConnectionString(BdItem.Basico, connections[BdItem.Basico]);
        }

        /// <summary>The students' photos (table Imagem).</summary>
        public void ResizePhotosAlunos(bool forcar)
        {
            Resize(TaskIdAlunos, "PK_Imagem", "Imagem", "Imagem", forcar);
        }

        /// <summary>
        /// Shrinks the images of one column. Unless <paramref name="forcar"/>, it does nothing when
        /// the task already ran within the last day. Returns how many images were rewritten.
        /// </summary>
        public int Resize(string taskId, string keyColumn, string imageColumn, string table, bool forcar)
        {
            if (!forcar && SQL.Q(BdItem.Basico, "select count(*) from D_Log where Tipo = @tipo and CreatedOn > @desde",
                    SQL.Parameter("tipo", taskId), SQL.Parameter("desde", DateTime.Now.AddDays(-1))).FirstCell(0) > 0)
                return 0;

            var bd = BaseDaTabela(table);
            var alteradas = 0;
            using (var dt = SQL.Q(bd, "select " + keyColumn + ", " + imageColumn + " from " + table, SQL.EmptyParam))
            {
                foreach (DataRow row in dt.Rows)
                {
                    var novo = Reduz(row[imageColumn] as byte[]);
                    if (novo == null) continue;
                    SQL.X(bd, "update " + table + " set " + imageColumn + " = @imagem where " + keyColumn + " = @pk",
                        SQL.Parameter("imagem", novo), SQL.Parameter("pk", row[keyColumn]));
                    alteradas++;
                }
            }

            SQL.X(BdItem.Basico, "insert into D_Log (IP, Tipo, Descricao, CreatedOn, CreatedBy) values ('', @tipo, @descricao, @createdOn, @createdBy)",
                SQL.Parameter("tipo", taskId), SQL.Parameter("descricao", table + "." + imageColumn + ": " + alteradas),
                SQL.Parameter("createdOn", DateTime.Now), SQL.Parameter("createdBy", GetType().Name));
            return alteradas;
        }

        /// <summary>The image scaled to fit MaxLado as JPEG, or null when it already fits or is no image.</summary>
        public static byte[] Reduz(byte[] imagem)
        {
            if (imagem == null || imagem.Length == 0) return null;
            try
            {
                using (var ms = new MemoryStream(imagem))
                using (var original = Image.FromStream(ms))
                {
                    if (original.Width <= MaxLado && original.Height <= MaxLado) return null;
                    var escala = Math.Min((double)MaxLado / original.Width, (double)MaxLado / original.Height);
                    var largura = Math.Max(1, (int)Math.Round(original.Width * escala));
                    var altura = Math.Max(1, (int)Math.Round(original.Height * escala));
                    using (var reduzida = new Bitmap(largura, altura))
                    {
                        using (var g = Graphics.FromImage(reduzida))
                        {
                            g.InterpolationMode = InterpolationMode.HighQualityBicubic;
                            g.DrawImage(original, 0, 0, largura, altura);
                        }
                        using (var saida = new MemoryStream())
                        {
                            reduzida.Save(saida, ImageFormat.Jpeg);
                            return saida.ToArray();
                        }
                    }
                }
            }
            catch (ArgumentException)
            {
                return null;
            }
        }

        /// <summary>The first image database (Imagens, FilesDB, then Basico) whose connection is set and holds the table.</summary>
        private static BdItem BaseDaTabela(string table)
        {
            foreach (var bd in new[] { BdItem.Imagens, BdItem.FilesDB, BdItem.Basico })
            {
                if (string.IsNullOrEmpty(SQL.GetConnectionString(bd))) continue;
                try
                {
                    SQL.Q(bd, "select count(*) from " + table + " where 1 = 0", SQL.EmptyParam);
                    return bd;
                }
                catch (Exception)
                {
                }
            }
            return BdItem.Imagens;
        }
    }
}
