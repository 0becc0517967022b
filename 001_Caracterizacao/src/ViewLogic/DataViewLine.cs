/*
 * Plain containers for a data view. DataViewLine holds one line's labelled items, a legend, a sort
 * order and a flag for user-created lines, and DataViewLineHolder groups such lines under a
 * category with its own order.
 */
using System;
using System.Collections.Generic;

namespace Caracterizacao.ViewLogic
{
    public class DataViewLine
    {
        public bool CreatedByUser = false;

        public List<Tuple<string, int>> Items = new List<Tuple<string, int>>();
        public List<Tuple<string, string>> OtherItems = new List<Tuple<string, string>>();

        private string _legenda;
        public string Legenda
        {
            get { return _legenda; }
            set { _legenda = value; }
        }

        private int _ordem = 0;
        public int Ordem
        {
            get { return _ordem; }
            set { _ordem = value; }
        }

    }

    public class DataViewLineHolder
    {

        /// <summary>
        /// Null until assigned, so callers must set the list before adding lines.
        /// </summary>
        private List<DataViewLine> _dataViewLines;
        public List<DataViewLine> ListaDeLinhas
        {
            get { return _dataViewLines; }
            set { _dataViewLines = value; }
        }


        private string _cat;
        public string Categoria
        {
            get { return _cat; }
            set { _cat = value; }
        }

        private int _ordem = 0;
        public int Ordem
        {
            get { return _ordem; }
            set { _ordem = value; }
        }
    }
}
