namespace MilaLia.Core
{
    /// <summary>
    /// The signed-in user's preferences, kept by the program that opens a screen and handed to it.
    /// </summary>
    public interface IPreferences
    {
        /// <summary>Whether the screen stays closed when the user enters the program.</summary>
        void SetNaoMostrarAoEntrar(bool naoMostrar);
    }
}
