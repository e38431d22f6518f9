/*
 * Shared contract type that both exports and the import match on.
 */
namespace HelloMEFWorld
{
    public interface IPerson
    {
        void WriteMessage();
    }
}
