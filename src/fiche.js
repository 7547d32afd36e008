// Fiche d'une ressource de bdd_evol.xml, pour fonction.htm, application.htm et tuto.htm.
// branche : position de la branche sous la racine ; parametre : nom du paramètre de l'adresse ;
// nom : position du nom dans l'entrée ; champs : [libellé, position] des champs affichés.
// Le programme remplace les espaces du nom par des _ : la comparaison se fait sur cette forme.
function fiche(branche, parametre, nom, champs) {
  var m = new RegExp('[?&]' + parametre + '=([^&]*)').exec(location.search);
  var cherche = m ? decodeURIComponent(m[1]).replace(/ /g, '_') : '';
  var xhr = new XMLHttpRequest();
  xhr.open('GET', 'bdd_evol.xml', false);
  xhr.send();
  var bdd = new DOMParser().parseFromString(xhr.responseText, 'text/xml');
  var entrees = bdd.documentElement.children[branche].children;
  var zone = document.getElementById('fiche');
  for (var i = 0; i < entrees.length; i++) {
    var c = entrees[i].children;
    if (c[nom].textContent.replace(/ /g, '_') === cherche) {
      document.getElementById('titre').textContent = c[nom].textContent;
      for (var j = 0; j < champs.length; j++) {
        zone.appendChild(document.createElement('dt')).textContent = champs[j][0];
        zone.appendChild(document.createElement('dd')).textContent = c[champs[j][1]].textContent || '(aucune)';
      }
      return;
    }
  }
  zone.textContent = 'Ressource inconnue : « ' + cherche.replace(/_/g, ' ') + ' » n\'est pas dans la base.';
}
