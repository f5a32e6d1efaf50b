using System;

namespace EldaLix.Instillinger
{
    class AccessProgr
    {
        internal AccessProgr(string versjon, string kommandolinje)
        {
            Versjon = versjon;
            Kommandolinje = kommandolinje;
        }

        internal string Versjon { get; private set; }

        internal string Kommandolinje { get; private set; }

        public override string ToString()
        {
            return ("Access " + Versjon + " - " + Kommandolinje);
        }
    }
}
