/*
 * Creates a Program, composes it from the running assembly's catalog so MEF fills Persons with the
 * IPerson exports, then calls each export's WriteMessage.
 */
using System.ComponentModel.Composition;
using System.ComponentModel.Composition.Hosting;
using System.Reflection;

namespace HelloMEFWorld
{
    public class Program
    {
        private IPerson[] _persons;

        [ImportMany]
        public IPerson[] Persons
        {
            set { _persons = value; }
            get { return _persons; }
        }

        static void Main(string[] args)
        {
            Program p = new Program();
            p.ListAllPersons();
        }

        private void ListAllPersons()
        {

            // Must run first: until composition, Persons is null and the loop would throw.
            CreateCompositionContainer();

            foreach (IPerson per in this.Persons)
            {
                per.WriteMessage();
            }
        }

        private void CreateCompositionContainer()
        {

            var catalog = new AssemblyCatalog(Assembly.GetExecutingAssembly());
            var container = new CompositionContainer(catalog);
            // Satisfies this instance's imports, assigning the found exports through the Persons
            // setter.
            container.ComposeParts(this);

        }
    }
}
