/*
 * Loads one image, from a local file or over HTTP, on a background thread and reports through
 * three callbacks: the total length, the bytes read so far, and the finished image. The image is
 * null on failure, with DownloadError set. StartDownload sets _Request under a lock. The web path
 * then chains asynchronous reads into a MemoryStream until a read returns zero bytes, decodes the
 * image and clears _Request so that a later call can start again. The callbacks run on the worker
 * or I/O threads, not on the caller's thread.
 */
using System.Drawing;
using System.IO;
using System.Net;
using System.Threading;

namespace Elegant.Ui.Samples.ImageViewerSample
{
    internal class WebImageDownloader
    {
        public delegate void ReflectDownloadInitializedDelegate(int contentLength);

        public delegate void ReflectDownloadProgressDelegate(int contentRead);

        public delegate void ReflectDownloadCompleteDelegate(Image image);

        /// <summary>
        /// This is the upper bound for each read. A 40,000-byte body needs at least three reads
        /// with data (16384 + 16384 + 7232) and then one read that returns zero.
        /// </summary>
        private const int _DataChunkSize = 16384;
        private readonly string ImageUrl;
        private readonly ReflectDownloadInitializedDelegate ReflectDownloadInitialized;
        private readonly ReflectDownloadProgressDelegate ReflectDownloadProgress;
        private readonly ReflectDownloadCompleteDelegate ReflectDownloadComplete;
        private bool _DownloadError;
        private HttpWebRequest _Request;
        private HttpWebResponse _Response;
        private byte[] _DataBuffer;
        private MemoryStream _Stream;
        private int _ContentRead;
        private string _FilePath;

        public WebImageDownloader(string imageUrl, ReflectDownloadInitializedDelegate reflectDownloadInitialized,
            ReflectDownloadProgressDelegate reflectDownloadProgress,
            ReflectDownloadCompleteDelegate reflectDownloadComplete)
        {
            ImageUrl = imageUrl;
            ReflectDownloadInitialized = reflectDownloadInitialized;
            ReflectDownloadProgress = reflectDownloadProgress;
            ReflectDownloadComplete = reflectDownloadComplete;
        }

        public bool DownloadError
        {
            get { return _DownloadError; }
        }

        public void StartDownload()
        {
            // A web download is already running; _Request is cleared only once the stream is fully
            // read. It is set here, before the thread starts, so that the calls that come meanwhile
            // (painting, the indicator's timer thread) start no second download on the same fields.
            lock (this)
            {
                if (_Request != null)
                {
                    return;
                }
                // Local URLs create no request, so _Request stays null for them and the guard
                // above does not stop repeat calls. The _FilePath check in DownloadLocalImage
                // covers that case.
                if (!WebImage.IsImageUrlLocal(ImageUrl))
                {
                    _Request = (HttpWebRequest) WebRequest.Create(ImageUrl);
                }
            }
            var thread = new Thread(StartDownloadProc);
            thread.Start();
        }

        private void StartDownloadProc()
        {
            if (WebImage.IsImageUrlLocal(ImageUrl))
            {
                DownloadLocalImage();
                return;
            }

            _Request.Method = "GET";
            _Request.Timeout = 30000;
            _Request.ProtocolVersion = HttpVersion.Version11;
            _Request.BeginGetResponse(OnResponseReceived, null);
        }

        private void DownloadLocalImage()
        {
            // A file that an earlier call already opened is not read again, and only the first
            // call reports through the callbacks.
            if (_FilePath != null)
            {
                return;
            }

            // Any failure from here, such as a missing file or undecodable data, ends with
            // DownloadError set and ReflectDownloadComplete(null).
            try
            {
                _FilePath = WebImage.GetImageFilePath(ImageUrl, null);
                var fileInfo = new FileInfo(_FilePath);
                // Convert.ToInt32 throws OverflowException for files over int.MaxValue bytes, and
                // the catch below turns that into an error result.
                ReflectDownloadInitialized(System.Convert.ToInt32(fileInfo.Length));

                var fileStream = new FileStream(_FilePath, FileMode.Open, FileAccess.Read, FileShare.None);
                ReflectDownloadComplete(Image.FromStream(fileStream));
            }
            catch (System.Exception)
            {
                _DownloadError = true;
                ReflectDownloadComplete(null);
            }
        }

        private void OnResponseReceived(System.IAsyncResult res)
        {
            try
            {
                // EndGetResponse throws on network failures and on HTTP error statuses, and in
                // either case the callback receives null.
                _Response = (HttpWebResponse) _Request.EndGetResponse(res);
            }
            catch (System.Exception)
            {
                _DownloadError = true;
                ReflectDownloadComplete(null);
                return;
            }

            _DataBuffer = new byte[_DataChunkSize];
            _ContentRead = 0;
            // ContentLength is -1 when the server sends no length, and that value is passed on
            // unchanged.
            ReflectDownloadInitialized((int) _Response.ContentLength);
            _Stream = new MemoryStream();
            // Starts the read chain. Each completion lands in OnDataRead, which begins the next
            // read into this same buffer.
            _Response.GetResponseStream().BeginRead(_DataBuffer, 0, _DataChunkSize, OnDataRead, null);
        }

        private void OnDataRead(System.IAsyncResult res)
        {
            int actualRead;
            try
            {
                actualRead = _Response.GetResponseStream().EndRead(res);
            }
            catch (System.Exception)
            {
                _DownloadError = true;
                ReflectDownloadComplete(null);
                return;
            }
            // The next read begins only after this chunk has been copied out of the shared buffer,
            // so a new read cannot overwrite data that has not yet been written.
            lock (_Stream)
            {
                _Stream.Write(_DataBuffer, 0, actualRead);
                _ContentRead += actualRead;
                // Progress is cumulative: after chunks of 16384 and 7232 bytes it reports 16384
                // and then 23616. The final zero-byte read reports the total again.
                ReflectDownloadProgress(_ContentRead);
                // A zero-byte read marks the end of the response body.
                if (actualRead > 0)
                {
                    _Response.GetResponseStream().BeginRead(_DataBuffer, 0, _DataChunkSize, OnDataRead, null);
                }
                else
                {
                    Image image = null;
                    // Bytes that are not a valid image raise ArgumentException and leave image
                    // null, and DownloadError stays false in that case.
                    try
                    {
                        // Writing left the position at the end, so decoding would find no data
                        // without this rewind.
                        _Stream.Position = 0;
                        image = Image.FromStream(_Stream);
                    }
                    catch (System.ArgumentException)
                    {
                    }
                    ReflectDownloadComplete(image);
                    // Clearing _Request lets StartDownload begin a new download on a later call.
                    _Request = null;
                    _Stream = null;
                }
            }
        }
    }
}
