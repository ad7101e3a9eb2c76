// Stand-in for System.Speech (absent from Mono): SpeechSynthesizer.Rate/SpeakAsync/Dispose and
// SpeechRecognizer.Dispose, the members 006 (PrepararDespachoEdit) uses. Speech goes, one prompt
// after another in call order, to the espeak-ng program (Debian package espeak-ng); where it is not
// installed the prompts are dropped.
using System;
using System.Collections.Concurrent;
using System.Diagnostics;
using System.Threading;
using System.Threading.Tasks;

namespace System.Speech.Synthesis
{
    public sealed class SpeechSynthesizer : IDisposable
    {
        readonly BlockingCollection<string> cola = new BlockingCollection<string>();
        readonly Task lector;
        int rate;

        public SpeechSynthesizer() { lector = Task.Factory.StartNew(Hablar, TaskCreationOptions.LongRunning); }

        /// <summary>Speaking rate, -10 (slowest) to 10 (fastest); 0 is the normal rate.</summary>
        public int Rate
        {
            get { return rate; }
            set
            {
                if (value < -10 || value > 10) throw new ArgumentOutOfRangeException(nameof(value));
                rate = value;
            }
        }

        /// <summary>Queues the text and returns at once; prompts are spoken in order.</summary>
        public void SpeakAsync(string textToSpeak)
        {
            if (textToSpeak == null) throw new ArgumentNullException(nameof(textToSpeak));
            cola.Add(textToSpeak + "\u0001" + rate);
        }

        void Hablar()
        {
            foreach (var item in cola.GetConsumingEnumerable())
            {
                var partes = item.Split('\u0001');
                int r = int.Parse(partes[1]);
                // espeak-ng speaks at 175 words per minute by default; each rate step is 10% of it.
                int wpm = Math.Max(80, 175 + r * 175 / 10);
                try
                {
                    var psi = new ProcessStartInfo("espeak-ng") { UseShellExecute = false, RedirectStandardInput = true };
                    psi.Arguments = "-v es -s " + wpm;
                    using (var p = Process.Start(psi))
                    {
                        p.StandardInput.Write(partes[0]);
                        p.StandardInput.Close();
                        p.WaitForExit();
                    }
                }
                catch (ComponentModel.Win32Exception) { /* no speech program installed */ }
            }
        }

        public void Dispose()
        {
            cola.CompleteAdding();
        }
    }
}

namespace System.Speech.Recognition
{
    /// <summary>The shared recognizer: 006 creates and disposes it and listens to nothing.</summary>
    public class SpeechRecognizer : IDisposable
    {
        public bool Enabled { get; set; } = true;
        public void Dispose() { Enabled = false; }
    }
}
