using System;
using System.IO;
using System.Threading;
using System.Web;
using Gizmox.WebGUI.Forms;
using MilaLia.Core.Shared;

namespace MilaLia.Core.Web
{
    /// <summary>
    /// Base of the suite's windows: a long task run off the page with its completion step run on
    /// the page when the task says it is done, and files sent to the browser.
    /// </summary>
    public class FormBase : Form
    {
        private System.Windows.Forms.Timer _asyncTimer;
        private Action _asyncDone;
        private volatile bool _asyncFinished;

        /// <summary>
        /// Runs work on a background thread. The page checks every interval milliseconds and runs
        /// done once work has called SetAsyncTaskAsFinished.
        /// </summary>
        public void StartAsyncTask(Action work, Action done, int interval, string message, object state)
        {
            _asyncFinished = false;
            _asyncDone = done;
            _asyncTimer = new System.Windows.Forms.Timer { Interval = Math.Max(1, interval) };
            _asyncTimer.Tick += AsyncTimer_Tick;
            _asyncTimer.Start();
            var context = HttpContext.Current;
            new Thread(() => { HttpContext.Current = context; work(); }) { IsBackground = true }.Start();
        }

        public void SetAsyncTaskAsFinished()
        {
            _asyncFinished = true;
        }

        private void AsyncTimer_Tick(object sender, EventArgs e)
        {
            if (!_asyncFinished) return;
            _asyncTimer.Stop();
            _asyncTimer.Dispose();
            _asyncTimer = null;
            if (_asyncDone != null) _asyncDone();
        }

        /// <summary>Sends the stream to the browser as a download named fileName.</summary>
        public void SendFile(Stream stream, string fileName, DownloadContentType contentType)
        {
            var response = HttpContext.Current.Response;
            response.Clear();
            response.ContentType = contentType == DownloadContentType.PDF ? "application/pdf" : "application/octet-stream";
            response.AddHeader("Content-Disposition", "attachment; filename=\"" + fileName + "\"");
            stream.Position = 0;
            var buffer = new MemoryStream();
            stream.CopyTo(buffer);
            response.BinaryWrite(buffer.ToArray());
            response.Flush();
        }
    }
}
